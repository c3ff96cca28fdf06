' Defines data classes that carry records and search filters between this program and a SOAP web
' service. Each class is tied to one XML namespace through XmlTypeAttribute so that XmlSerializer
' can read and write it. Every property only returns or stores its private backing field, so the
' classes hold state but no logic. What reaches the wire is decided entirely by how XmlSerializer
' treats the attributes on each member. Records describe single items. Filters describe one search
' condition each, and most have an ArrayOf class that sends several of them together with a
' matchAll flag.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Holds one target record. SerializableAttribute lets runtime serializers copy the private fields,
''' and DebuggerStepThroughAttribute makes the debugger step over these one-line accessors. The
''' three String members are marked IsNullable, so a Nothing value is written as an element with
''' xsi:nil="true" instead of being left out. configType has no Specified companion, so it is
''' written with whatever it holds, its default if it was never set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class OSIMTargetProperties2
    
    ''' <summary>
    ''' Backing store for targetName; the property adds no checks, so Nothing, an empty string or
    ''' any other text passes straight into the XML.
    ''' </summary>
    Private targetNameField As String
    
    ''' <summary>
    ''' Kept as free text with no format check, so the service receives the address in whatever form
    ''' the caller supplied.
    ''' </summary>
    Private targetMACAddressField As String
    
    ''' <summary>
    ''' Unlike configState in OSIMTargetFilter2, this has no Specified flag, so it can't be left out
    ''' of a serialized record.
    ''' </summary>
    Private configTypeField As WSOSIMCONFIGSTATE
    
    ''' <summary>
    ''' Both timestamps use DateTime2 rather than System.DateTime, so how they appear in the XML is
    ''' governed by that type, not by this class.
    ''' </summary>
    Private createdDateTimeField As DateTime2
    
    Private stateChangedDateTimeField As DateTime2
    
    Private osImageField As String
    
    ''' <summary>
    ''' IsNullable makes a Nothing name travel as an explicit nil element, which a reader can tell
    ''' apart from an empty string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property targetName() As String
        Get
            Return Me.targetNameField
        End Get
        Set
            Me.targetNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property targetMACAddress() As String
        Get
            Return Me.targetMACAddressField
        End Get
        Set
            Me.targetMACAddressField = value
        End Set
    End Property
    
    Public Property configType() As WSOSIMCONFIGSTATE
        Get
            Return Me.configTypeField
        End Get
        Set
            Me.configTypeField = value
        End Set
    End Property
    
    Public Property createdDateTime() As DateTime2
        Get
            Return Me.createdDateTimeField
        End Get
        Set
            Me.createdDateTimeField = value
        End Set
    End Property
    
    Public Property stateChangedDateTime() As DateTime2
        Get
            Return Me.stateChangedDateTimeField
        End Get
        Set
            Me.stateChangedDateTimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property osImage() As String
        Get
            Return Me.osImageField
        End Get
        Set
            Me.osImageField = value
        End Set
    End Property
End Class

''' <summary>
''' Groups a property selector, a condition and several candidate comparison values for searching
''' targets. XmlSerializer writes every member except configState on each send. configState goes out
''' only when configStateSpecified is True, which is the one optional value in this class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class OSIMTargetFilter2
    
    ''' <summary>
    ''' Selector of what to compare; no Specified flag, so it is always sent even when the caller
    ''' only filled searchString.
    ''' </summary>
    Private osimTargetPropertyField As OSIMTARGETPROPERTY2
    
    Private conditionField As FILTERCONDITION
    
    Private createdDateTimeField As DateTime2
    
    Private stateChangedDateTimeField As DateTime2
    
    ''' <summary>
    ''' Marked IsNullable, so leaving it Nothing sends a nil element rather than omitting the search
    ''' text.
    ''' </summary>
    Private searchStringField As String
    
    Private configStateField As WSOSIMCONFIGSTATE
    
    ''' <summary>
    ''' Defaults to False, so a new filter sends no configState element even after configState is
    ''' assigned; set both together.
    ''' </summary>
    Private configStateFieldSpecified As Boolean
    
    Public Property osimTargetProperty() As OSIMTARGETPROPERTY2
        Get
            Return Me.osimTargetPropertyField
        End Get
        Set
            Me.osimTargetPropertyField = value
        End Set
    End Property
    
    Public Property condition() As FILTERCONDITION
        Get
            Return Me.conditionField
        End Get
        Set
            Me.conditionField = value
        End Set
    End Property
    
    Public Property createdDateTime() As DateTime2
        Get
            Return Me.createdDateTimeField
        End Get
        Set
            Me.createdDateTimeField = value
        End Set
    End Property
    
    Public Property stateChangedDateTime() As DateTime2
        Get
            Return Me.stateChangedDateTimeField
        End Get
        Set
            Me.stateChangedDateTimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property searchString() As String
        Get
            Return Me.searchStringField
        End Get
        Set
            Me.searchStringField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Holds the value only; whether it reaches the XML is decided by configStateSpecified, not by
    ''' this property.
    ''' </summary>
    Public Property configState() As WSOSIMCONFIGSTATE
        Get
            Return Me.configStateField
        End Get
        Set
            Me.configStateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnoreAttribute keeps the flag itself out of the XML, while XmlSerializer finds it by the
    ''' memberSpecified naming rule. When the flag is False, configState is not written. When a
    ''' response contains a configState element, the serializer sets the flag to True. For example,
    ''' setting configState alone drops the element, and setting both sends it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property configStateSpecified() As Boolean
        Get
            Return Me.configStateFieldSpecified
        End Get
        Set
            Me.configStateFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a small group of settings for a system. Only jobCalendar can go out as nil.
''' softwareManagedSystem is a plain Boolean, and racPolicy and downloadMethod have no Specified
''' flags. An instance that was never filled in therefore still sends False and the default values
''' for the other two.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SDProperties
    
    Private jobCalendarField As String
    
    ''' <summary>
    ''' As a plain Boolean there is no third state, so "not known" and False look the same to the
    ''' service and to readers of a response that lacked the element.
    ''' </summary>
    Private softwareManagedSystemField As Boolean
    
    Private racPolicyField As RACPolicy
    
    Private downloadMethodField As DownloadMethod
    
    ''' <summary>
    ''' Calendar is text, not a parsed schedule; Nothing becomes a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property jobCalendar() As String
        Get
            Return Me.jobCalendarField
        End Get
        Set
            Me.jobCalendarField = value
        End Set
    End Property
    
    Public Property softwareManagedSystem() As Boolean
        Get
            Return Me.softwareManagedSystemField
        End Get
        Set
            Me.softwareManagedSystemField = value
        End Set
    End Property
    
    Public Property racPolicy() As RACPolicy
        Get
            Return Me.racPolicyField
        End Get
        Set
            Me.racPolicyField = value
        End Set
    End Property
    
    Public Property downloadMethod() As DownloadMethod
        Get
            Return Me.downloadMethodField
        End Get
        Set
            Me.downloadMethodField = value
        End Set
    End Property
End Class

''' <summary>
''' Four integer parts that are all always written, since none is optional. A fresh instance
''' serializes as 0 for every part. When a response carries only majorVersion 4, the other three
''' stay 0 after reading, so a zero part and a missing one look the same.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ManagerVersion
    
    ''' <summary>
    ''' Plain Integer with no range check, so negative values pass through unchanged in both
    ''' directions.
    ''' </summary>
    Private majorVersionField As Integer
    
    Private minorVersionField As Integer
    
    Private buildNumberField As Integer
    
    Private patchNumberField As Integer
    
    Public Property majorVersion() As Integer
        Get
            Return Me.majorVersionField
        End Get
        Set
            Me.majorVersionField = value
        End Set
    End Property
    
    Public Property minorVersion() As Integer
        Get
            Return Me.minorVersionField
        End Get
        Set
            Me.minorVersionField = value
        End Set
    End Property
    
    Public Property buildNumber() As Integer
        Get
            Return Me.buildNumberField
        End Get
        Set
            Me.buildNumberField = value
        End Set
    End Property
    
    Public Property patchNumber() As Integer
        Get
            Return Me.patchNumberField
        End Get
        Set
            Me.patchNumberField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes a manager. version holds a nested ManagerVersion by reference, and the getter hands
''' back that same instance, so changes made through it change this object too. Because version is
''' IsNullable, Nothing goes out as a nil element rather than as a version of four zeros.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ManagerProperties
    
    ''' <summary>
    ''' UUID kept as a String with no parsing or format check; any text, Nothing included, is passed
    ''' along.
    ''' </summary>
    Private managerUUIDField As String
    
    ''' <summary>
    ''' Always written, so a default instance claims False for this flag.
    ''' </summary>
    Private isEnterpriseField As Boolean
    
    ''' <summary>
    ''' Language is free text; this class neither validates nor normalizes it.
    ''' </summary>
    Private languageField As String
    
    Private versionField As ManagerVersion
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property managerUUID() As String
        Get
            Return Me.managerUUIDField
        End Get
        Set
            Me.managerUUIDField = value
        End Set
    End Property
    
    Public Property isEnterprise() As Boolean
        Get
            Return Me.isEnterpriseField
        End Get
        Set
            Me.isEnterpriseField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property language() As String
        Get
            Return Me.languageField
        End Get
        Set
            Me.languageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable here applies to a class-typed member, so a missing version reads back as Nothing
    ''' and callers must check before reading its parts.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property version() As ManagerVersion
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs one params selector with one Integer value. paramValue has no Specified flag, so it is
''' always written, as 0 if it was never set. A zero sent on purpose can't be told apart from an
''' unset value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ConfigurationParameterValue
    
    ''' <summary>
    ''' Selector naming which parameter paramValue belongs to; the two members only make sense as a
    ''' pair.
    ''' </summary>
    Private paramsField As ConfigurationParams
    
    Private paramValueField As Integer
    
    Public Property params() As ConfigurationParams
        Get
            Return Me.paramsField
        End Get
        Set
            Me.paramsField = value
        End Set
    End Property
    
    Public Property paramValue() As Integer
        Get
            Return Me.paramValueField
        End Get
        Set
            Me.paramValueField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs one component with its status. Neither member is marked optional, so each instance
''' serializes both, and a list of these reads as component and status pairs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ComponentStatus
    
    Private componentField As DsmComponents
    
    Private statusField As DsmComponentStatus
    
    Public Property component() As DsmComponents
        Get
            Return Me.componentField
        End Get
        Set
            Me.componentField = value
        End Set
    End Property
    
    Public Property status() As DsmComponentStatus
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one package search condition. swPkgProperty, condition, dateTime and searchValue are
''' always written, so an unused dateTime still goes out as DateTime.MinValue and an unused
''' searchValue as 0. Each of the four Nullable(Of ...) members pairs IsNullable with a Specified
''' flag. With the flag False the element is left out; with the flag True and the value Nothing it
''' is written as xsi:nil; otherwise its value is written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SoftwarePackageFilter
    
    Private swPkgPropertyField As SoftwarePackageProperty
    
    Private conditionField As FILTERCONDITION
    
    Private searchStringField As String
    
    ''' <summary>
    ''' A System.DateTime, unlike the DateTime2 used by the other filters in this file, so
    ''' XmlSerializer writes it in the xs:dateTime format.
    ''' </summary>
    Private dateTimeField As DateTime
    
    ''' <summary>
    ''' Long value for numeric comparisons; with no Specified flag it is sent even when the filter
    ''' uses searchString instead.
    ''' </summary>
    Private searchValueField As Long
    
    ''' <summary>
    ''' Nullable so the value itself can be absent, but the companion flag decides whether the
    ''' element appears. HasValue True with pkgTypeFieldSpecified False still sends nothing.
    ''' </summary>
    Private pkgTypeField As System.Nullable(Of SoftwarePackagingType)
    
    ''' <summary>
    ''' Example: assigning pkgType while leaving this False writes no pkgType element. Setting it
    ''' True and pkgType Nothing writes pkgType with xsi:nil. Reading XML that contains pkgType sets
    ''' it True.
    ''' </summary>
    Private pkgTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same value-plus-flag pattern as pkgType; both fields of the pair must be set for a format to
    ''' be sent.
    ''' </summary>
    Private formatField As System.Nullable(Of PackageFormat)
    
    Private formatFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same pattern again; filedByFieldSpecified gates this element independently of the other
    ''' three.
    ''' </summary>
    Private filedByField As System.Nullable(Of SoftwarePackageFiledBy)
    
    Private filedByFieldSpecified As Boolean
    
    ''' <summary>
    ''' Last of the four optional pairs; archivedAtFieldSpecified controls whether this appears at
    ''' all.
    ''' </summary>
    Private archivedAtField As System.Nullable(Of ArchivePath)
    
    Private archivedAtFieldSpecified As Boolean
    
    Public Property swPkgProperty() As SoftwarePackageProperty
        Get
            Return Me.swPkgPropertyField
        End Get
        Set
            Me.swPkgPropertyField = value
        End Set
    End Property
    
    Public Property condition() As FILTERCONDITION
        Get
            Return Me.conditionField
        End Get
        Set
            Me.conditionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property searchString() As String
        Get
            Return Me.searchStringField
        End Get
        Set
            Me.searchStringField = value
        End Set
    End Property
    
    Public Property dateTime() As DateTime
        Get
            Return Me.dateTimeField
        End Get
        Set
            Me.dateTimeField = value
        End Set
    End Property
    
    Public Property searchValue() As Long
        Get
            Return Me.searchValueField
        End Get
        Set
            Me.searchValueField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property pkgType() As System.Nullable(Of SoftwarePackagingType)
        Get
            Return Me.pkgTypeField
        End Get
        Set
            Me.pkgTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnoreAttribute stops this flag from being written as its own element. XmlSerializer
    ''' still reads it by name to decide on pkgType. The three later Specified properties work the
    ''' same way for their own members.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property pkgTypeSpecified() As Boolean
        Get
            Return Me.pkgTypeFieldSpecified
        End Get
        Set
            Me.pkgTypeFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property format() As System.Nullable(Of PackageFormat)
        Get
            Return Me.formatField
        End Get
        Set
            Me.formatField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property formatSpecified() As Boolean
        Get
            Return Me.formatFieldSpecified
        End Get
        Set
            Me.formatFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property filedBy() As System.Nullable(Of SoftwarePackageFiledBy)
        Get
            Return Me.filedByField
        End Get
        Set
            Me.filedByField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property filedBySpecified() As Boolean
        Get
            Return Me.filedByFieldSpecified
        End Get
        Set
            Me.filedByFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property archivedAt() As System.Nullable(Of ArchivePath)
        Get
            Return Me.archivedAtField
        End Get
        Set
            Me.archivedAtField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property archivedAtSpecified() As Boolean
        Get
            Return Me.archivedAtFieldSpecified
        End Get
        Set
            Me.archivedAtFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps a list of package filters so they can be sent as one value. XmlElementAttribute("filter")
''' writes each array item as its own filter element directly inside this object, with no extra
''' container element. A Nothing or empty array writes no filter elements at all. matchAll is a
''' Boolean that is always sent, False unless set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ArrayOfSoftwarePackageFilter
    
    ''' <summary>
    ''' The getter returns this array itself, not a copy, so changing its items after assignment
    ''' changes what is serialized later.
    ''' </summary>
    Private filterField() As SoftwarePackageFilter
    
    Private matchAllField As Boolean
    
    ''' <summary>
    ''' The element name is fixed to "filter" here, so renaming the property does not change the
    ''' XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("filter")> _
    Public Property filter() As SoftwarePackageFilter()
        Get
            Return Me.filterField
        End Get
        Set
            Me.filterField = value
        End Set
    End Property
    
    Public Property matchAll() As Boolean
        Get
            Return Me.matchAllField
        End Get
        Set
            Me.matchAllField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one server. Apart from the three DateTime2 timestamps, all nine members are Strings
''' marked IsNullable. Status, platform, support and package details are kept as free text with no
''' parsing, and a Nothing value is sent as nil rather than omitted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class BootServerProperties
    
    Private serverNameField As String
    
    ''' <summary>
    ''' Status is text, not an enum, so callers must compare it as a string in the form the service
    ''' uses.
    ''' </summary>
    Private bsStatusField As String
    
    Private platformField As String
    
    ''' <summary>
    ''' Text rather than a Boolean, so whatever token the service returns must be compared as a
    ''' string.
    ''' </summary>
    Private nfsSupportField As String
    
    Private accessMethodField As String
    
    ''' <summary>
    ''' The three report and response timestamps have no Specified flags and follow DateTime2's own
    ''' serialization.
    ''' </summary>
    Private lastReportField As DateTime2
    
    Private lastReportReqField As DateTime2
    
    Private lastResponseField As DateTime2
    
    Private pxeInterfaceField As String
    
    ''' <summary>
    ''' The three package name fields are independent; any of them can be Nothing while the others
    ''' are set.
    ''' </summary>
    Private sdPkgLinuxField As String
    
    Private sdPkgWinField As String
    
    Private sdPkgR11Field As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property serverName() As String
        Get
            Return Me.serverNameField
        End Get
        Set
            Me.serverNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property bsStatus() As String
        Get
            Return Me.bsStatusField
        End Get
        Set
            Me.bsStatusField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property platform() As String
        Get
            Return Me.platformField
        End Get
        Set
            Me.platformField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property nfsSupport() As String
        Get
            Return Me.nfsSupportField
        End Get
        Set
            Me.nfsSupportField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property accessMethod() As String
        Get
            Return Me.accessMethodField
        End Get
        Set
            Me.accessMethodField = value
        End Set
    End Property
    
    Public Property lastReport() As DateTime2
        Get
            Return Me.lastReportField
        End Get
        Set
            Me.lastReportField = value
        End Set
    End Property
    
    Public Property lastReportReq() As DateTime2
        Get
            Return Me.lastReportReqField
        End Get
        Set
            Me.lastReportReqField = value
        End Set
    End Property
    
    Public Property lastResponse() As DateTime2
        Get
            Return Me.lastResponseField
        End Get
        Set
            Me.lastResponseField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property pxeInterface() As String
        Get
            Return Me.pxeInterfaceField
        End Get
        Set
            Me.pxeInterfaceField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property sdPkgLinux() As String
        Get
            Return Me.sdPkgLinuxField
        End Get
        Set
            Me.sdPkgLinuxField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property sdPkgWin() As String
        Get
            Return Me.sdPkgWinField
        End Get
        Set
            Me.sdPkgWinField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property sdPkgR11() As String
        Get
            Return Me.sdPkgR11Field
        End Get
        Set
            Me.sdPkgR11Field = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one server search condition with a property selector, a condition, a nil-able
''' searchString and a DateTime2. It has no Specified flags, unlike SoftwarePackageFilter, so no
''' member can be left out by flag. The value that matters depends on which property bsProperty
''' selects.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class BootServerFilter
    
    Private bsPropertyField As BootServerProperty
    
    Private conditionField As FILTERCONDITION
    
    Private searchStringField As String
    
    ''' <summary>
    ''' Uses DateTime2 where SoftwarePackageFilter uses System.DateTime, so date handling differs
    ''' between these two filter kinds.
    ''' </summary>
    Private dateTimeField As DateTime2
    
    Public Property bsProperty() As BootServerProperty
        Get
            Return Me.bsPropertyField
        End Get
        Set
            Me.bsPropertyField = value
        End Set
    End Property
    
    Public Property condition() As FILTERCONDITION
        Get
            Return Me.conditionField
        End Get
        Set
            Me.conditionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property searchString() As String
        Get
            Return Me.searchStringField
        End Get
        Set
            Me.searchStringField = value
        End Set
    End Property
    
    Public Property dateTime() As DateTime2
        Get
            Return Me.dateTimeField
        End Get
        Set
            Me.dateTimeField = value
        End Set
    End Property
End Class

''' <summary>
''' Same wrapper layout as ArrayOfSoftwarePackageFilter: each BootServerFilter becomes a repeated
''' filter element, and matchAll is always sent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ArrayOfBootServerFilter
    
    ''' <summary>
    ''' Shared by reference with the caller, as in the other ArrayOf classes; Nothing produces no
    ''' filter elements.
    ''' </summary>
    Private filterField() As BootServerFilter
    
    Private matchAllField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute("filter")> _
    Public Property filter() As BootServerFilter()
        Get
            Return Me.filterField
        End Get
        Set
            Me.filterField = value
        End Set
    End Property
    
    Public Property matchAll() As Boolean
        Get
            Return Me.matchAllField
        End Get
        Set
            Me.matchAllField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one boot image. registeredDateTime is the only non-String member, and all seven
''' Strings are IsNullable. sdPackageVersion and imageFlags are kept as text, so this class does no
''' version ordering or flag parsing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class BootImageProperties
    
    Private bootImageNameField As String
    
    Private typeIndicatorField As String
    
    Private platformField As String
    
    Private registeredDateTimeField As DateTime2
    
    Private sdPackageNameField As String
    
    Private sdPackageVersionField As String
    
    Private sdPackageCommentField As String
    
    ''' <summary>
    ''' Flags arrive as one String; splitting or testing individual flags is left to the caller.
    ''' </summary>
    Private imageFlagsField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property bootImageName() As String
        Get
            Return Me.bootImageNameField
        End Get
        Set
            Me.bootImageNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property typeIndicator() As String
        Get
            Return Me.typeIndicatorField
        End Get
        Set
            Me.typeIndicatorField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property platform() As String
        Get
            Return Me.platformField
        End Get
        Set
            Me.platformField = value
        End Set
    End Property
    
    Public Property registeredDateTime() As DateTime2
        Get
            Return Me.registeredDateTimeField
        End Get
        Set
            Me.registeredDateTimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property sdPackageName() As String
        Get
            Return Me.sdPackageNameField
        End Get
        Set
            Me.sdPackageNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property sdPackageVersion() As String
        Get
            Return Me.sdPackageVersionField
        End Get
        Set
            Me.sdPackageVersionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property sdPackageComment() As String
        Get
            Return Me.sdPackageCommentField
        End Get
        Set
            Me.sdPackageCommentField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property imageFlags() As String
        Get
            Return Me.imageFlagsField
        End Get
        Set
            Me.imageFlagsField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one boot image search condition, with the same four-member shape as BootServerFilter
''' but using BootImageProperty as the selector. Every member is always written, so only
''' searchString can express "no value", as nil.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class BootImageFilter
    
    Private biPropertyField As BootImageProperty
    
    Private conditionField As FILTERCONDITION
    
    Private searchStringField As String
    
    Private dateTimeField As DateTime2
    
    Public Property biProperty() As BootImageProperty
        Get
            Return Me.biPropertyField
        End Get
        Set
            Me.biPropertyField = value
        End Set
    End Property
    
    Public Property condition() As FILTERCONDITION
        Get
            Return Me.conditionField
        End Get
        Set
            Me.conditionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property searchString() As String
        Get
            Return Me.searchStringField
        End Get
        Set
            Me.searchStringField = value
        End Set
    End Property
    
    Public Property dateTime() As DateTime2
        Get
            Return Me.dateTimeField
        End Get
        Set
            Me.dateTimeField = value
        End Set
    End Property
End Class

''' <summary>
''' Groups BootImageFilter items as repeated filter elements; matchAll travels with them and
''' defaults to False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ArrayOfBootImageFilter
    
    Private filterField() As BootImageFilter
    
    Private matchAllField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute("filter")> _
    Public Property filter() As BootImageFilter()
        Get
            Return Me.filterField
        End Get
        Set
            Me.filterField = value
        End Set
    End Property
    
    Public Property matchAll() As Boolean
        Get
            Return Me.matchAllField
        End Get
        Set
            Me.matchAllField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one saved query. queryUUID and queryName can be nil. queryType and replicated are
''' always written, so a default instance reports replicated as False and queryType as that type's
''' default.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class QueryProperties2
    
    Private queryUUIDField As String
    
    Private queryNameField As String
    
    Private queryTypeField As QueryTargetType
    
    ''' <summary>
    ''' Plain Boolean with no Specified flag, so an absent element in a response reads back as
    ''' False.
    ''' </summary>
    Private replicatedField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property queryUUID() As String
        Get
            Return Me.queryUUIDField
        End Get
        Set
            Me.queryUUIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property queryName() As String
        Get
            Return Me.queryNameField
        End Get
        Set
            Me.queryNameField = value
        End Set
    End Property
    
    Public Property queryType() As QueryTargetType
        Get
            Return Me.queryTypeField
        End Get
        Set
            Me.queryTypeField = value
        End Set
    End Property
    
    Public Property replicated() As Boolean
        Get
            Return Me.replicatedField
        End Get
        Set
            Me.replicatedField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one query search condition. It uses QueryFilterCondition instead of the
''' FILTERCONDITION shared by the other filters, so conditions from the two families are not
''' interchangeable. targetType is optional and is sent only when targetTypeSpecified is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class QueryFilter
    
    Private filterConditionField As QueryFilterCondition
    
    Private queryPropertyField As QueryProperty
    
    Private searchStringField As String
    
    Private targetTypeField As QueryTargetType
    
    ''' <summary>
    ''' Defaults to False, so targetType is ignored on send until this is set; reading a response
    ''' that contains targetType sets it True.
    ''' </summary>
    Private targetTypeFieldSpecified As Boolean
    
    Public Property filterCondition() As QueryFilterCondition
        Get
            Return Me.filterConditionField
        End Get
        Set
            Me.filterConditionField = value
        End Set
    End Property
    
    Public Property queryProperty() As QueryProperty
        Get
            Return Me.queryPropertyField
        End Get
        Set
            Me.queryPropertyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property searchString() As String
        Get
            Return Me.searchStringField
        End Get
        Set
            Me.searchStringField = value
        End Set
    End Property
    
    Public Property targetType() As QueryTargetType
        Get
            Return Me.targetTypeField
        End Get
        Set
            Me.targetTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Kept out of the XML by XmlIgnoreAttribute and matched to targetType by the memberSpecified
    ''' naming rule.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property targetTypeSpecified() As Boolean
        Get
            Return Me.targetTypeFieldSpecified
        End Get
        Set
            Me.targetTypeFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Sends QueryFilter items as repeated filter elements plus an always-present matchAll, like the
''' other ArrayOf classes in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ArrayOfQueryFilter
    
    Private filterField() As QueryFilter
    
    Private matchAllField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute("filter")> _
    Public Property filter() As QueryFilter()
        Get
            Return Me.filterField
        End Get
        Set
            Me.filterField = value
        End Set
    End Property
    
    Public Property matchAll() As Boolean
        Get
            Return Me.matchAllField
        End Get
        Set
            Me.matchAllField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one folder by name and numeric id. folderId is a Long with no Specified flag, so an
''' unset id is written as 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class QueryFolderProperties
    
    Private folderNameField As String
    
    Private folderIdField As Long
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property folderName() As String
        Get
            Return Me.folderNameField
        End Get
        Set
            Me.folderNameField = value
        End Set
    End Property
    
    Public Property folderId() As Long
        Get
            Return Me.folderIdField
        End Get
        Set
            Me.folderIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Has only a search string and a condition, with no property selector, so the condition type alone
''' determines what the text is matched against.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class HWModelFilter
    
    Private searchStringField As String
    
    ''' <summary>
    ''' Uses its own HWMODELFILTERCONDITION type, separate from the condition types of the other
    ''' filters.
    ''' </summary>
    Private filterConditionField As HWMODELFILTERCONDITION
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property searchString() As String
        Get
            Return Me.searchStringField
        End Get
        Set
            Me.searchStringField = value
        End Set
    End Property
    
    Public Property filterCondition() As HWMODELFILTERCONDITION
        Get
            Return Me.filterConditionField
        End Get
        Set
            Me.filterConditionField = value
        End Set
    End Property
End Class

''' <summary>
''' Sends HWModelFilter items as repeated filter elements alongside matchAll, which is always
''' written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ArrayOfHWModelFilter
    
    Private filterField() As HWModelFilter
    
    Private matchAllField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute("filter")> _
    Public Property filter() As HWModelFilter()
        Get
            Return Me.filterField
        End Get
        Set
            Me.filterField = value
        End Set
    End Property
    
    Public Property matchAll() As Boolean
        Get
            Return Me.matchAllField
        End Get
        Set
            Me.matchAllField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a template's name and id, both as nil-able Strings. Unlike folderId in
''' QueryFolderProperties, templateId is text, so no numeric conversion happens here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class TemplateProperties
    
    Private templateNameField As String
    
    Private templateIdField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property templateName() As String
        Get
            Return Me.templateNameField
        End Get
        Set
            Me.templateNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property templateId() As String
        Get
            Return Me.templateIdField
        End Get
        Set
            Me.templateIdField = value
        End Set
    End Property
End Class
