' Defines XML-serializable data types for web-service requests that change an existing software
' package procedure or create an added procedure with new files, plus the operation-flag and
' boot-flag groups those requests embed. Every class is a plain holder of private backing fields
' behind public read/write properties with no logic, so XmlSerializer writes one element per
' property, named exactly after the property, in the type namespace set on each class. The request
' classes hold their flag groups by reference in operationMask, bootBeforeMask and bootAfterMask,
' so a caller builds the mask objects and assigns them before the outer object is serialized.
' Paired request classes differ only in which operation-mask class they embed.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Carries changes for an existing software package procedure, pairing each value property with a
''' Boolean whose name ends in Supplied. Because the suffix is Supplied and not Specified,
''' XmlSerializer does not treat the pair as a presence switch: both are written as ordinary sibling
''' elements, and the value element appears whether or not its flag is True. For example, setting
''' only comment = "Retry" and commentSupplied = True still sends userSelectable as false,
''' operatingSystemType as 0 and each Nothing string as an xsi:nil element, each beside a false
''' Supplied flag.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetSoftwarePackageProcedureProperties5
    
    ''' <summary>
    ''' Backing store for the procedure name, Nothing until set; IsNullable on its property makes a
    ''' Nothing value go out as an explicit nil element instead of being dropped.
    ''' </summary>
    Private softwarePackageProcedureNameField As String
    
    ''' <summary>
    ''' XmlSerializer ignores private fields, so only the public properties below reach the XML,
    ''' while the Serializable attribute lets runtime formatters copy these fields directly.
    ''' </summary>
    Private softwarePackageProcedureNameSuppliedField As Boolean
    
    Private softwarePackageProcedureTaskField As SoftwarePackageProcedureTask
    
    Private softwarePackageProcedureTaskSuppliedField As Boolean
    
    ''' <summary>
    ''' Declared Integer, so it maps to a 32-bit xs:int element; it starts at 0, and that 0 is what
    ''' is sent when the caller never sets it.
    ''' </summary>
    Private softwarePackageProcedureTypeField As Integer
    
    Private softwarePackageProcedureTypeSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    Private userSelectableField As Boolean
    
    Private userSelectableSuppliedField As Boolean
    
    ''' <summary>
    ''' Declared Long, a 64-bit value unlike the Integer procedure type; it starts at 0 and is
    ''' always written, even when operatingSystemTypeSupplied is False.
    ''' </summary>
    Private operatingSystemTypeField As Long
    
    Private operatingSystemTypeSuppliedField As Boolean
    
    Private procToRunField As String
    
    Private procToRunSuppliedField As Boolean
    
    Private subPathField As String
    
    Private subPathSuppliedField As Boolean
    
    Private softwarePackageVolumeIdField As String
    
    Private softwarePackageVolumeIdSuppliedField As Boolean
    
    Private parametersField As String
    
    Private parametersSuppliedField As Boolean
    
    ''' <summary>
    ''' Reference to a separately built flag object, Nothing by default. Its property is not marked
    ''' IsNullable, so XmlSerializer leaves the operationMask element out entirely when this is
    ''' Nothing, while operationMaskSupplied is still written.
    ''' </summary>
    Private operationMaskField As SoftwarePackageProcedureOperationMask5
    
    Private operationMaskSuppliedField As Boolean
    
    ''' <summary>
    ''' bootBeforeMask and bootAfterMask share one class; assigning the same BootMask2 instance to
    ''' both stores two references to one object, so editing that object later changes both masks.
    ''' </summary>
    Private bootBeforeMaskField As SoftwarePackageProcedureBootMask2
    
    Private bootBeforeMaskSuppliedField As Boolean
    
    Private bootAfterMaskField As SoftwarePackageProcedureBootMask2
    
    Private bootAfterMaskSuppliedField As Boolean
    
    ''' <summary>
    ''' The XML element name follows the property spelling dependancyQueryId, so renaming the
    ''' property renames the element.
    ''' </summary>
    Private dependancyQueryIdField As String
    
    Private dependancyQueryIdSuppliedField As Boolean
    
    ''' <summary>
    ''' Getter and setter only relay the field; no trimming, length check or null check happens
    ''' here, so any string, Nothing included, is passed to the serializer unchanged.
    ''' </summary>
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
    ''' A plain Boolean like every Supplied flag here; the name setter never touches it, so setting
    ''' the name alone leaves this False and the caller must set both.
    ''' </summary>
    Public Property softwarePackageProcedureNameSupplied() As Boolean
        Get
            Return Me.softwarePackageProcedureNameSuppliedField
        End Get
        Set
            Me.softwarePackageProcedureNameSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the stored task value as is; this class does no validation of it.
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
    
    ''' <summary>
    ''' With Option Strict Off at the top of the file, a caller may assign a Long, Double or numeric
    ''' String here without a cast; the narrowing happens before the setter runs, and a Double is
    ''' rounded to even, so 2.5 is stored as 2 and 3.5 as 4.
    ''' </summary>
    Public Property softwarePackageProcedureType() As Integer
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
    
    ''' <summary>
    ''' IsNullable makes a Nothing comment go out as an xsi:nil element; markup characters inside
    ''' the text are escaped by the serializer, so "a &lt; b" is sent as "a &amp;lt; b".
    ''' </summary>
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
    
    ''' <summary>
    ''' False by default, so setting userSelectableSupplied = True without touching this sends false
    ''' as the value beside a true flag.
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
    
    ''' <summary>
    ''' Stored and returned without any range check; any Long, including negative values, is written
    ''' as its decimal digits.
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
    
    ''' <summary>
    ''' Paired with procToRunSupplied like the other strings; the two fields are independent, so
    ''' clearing the text back to Nothing does not reset the flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    
    ''' <summary>
    ''' subPath and softwarePackageVolumeId exist in both SetSoftwarePackageProcedureProperties
    ''' classes but not in either CreateAddedProcedureWithNewFiles class, so copying between those
    ''' shapes has nowhere to put these two values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    ''' Sent exactly as stored; no splitting or quoting is applied here, so any separators inside
    ''' the string reach the XML as ordinary text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    ''' The getter hands back the same object the setter received, not a copy, so a caller may fetch
    ''' it and flip flags in place before serialization.
    ''' </summary>
    Public Property operationMask() As SoftwarePackageProcedureOperationMask5
        Get
            Return Me.operationMaskField
        End Get
        Set
            Me.operationMaskField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Kept apart from operationMask itself: assigning a mask object does not set this flag, and
    ''' setting this flag while the mask is Nothing writes a true flag with no operationMask element
    ''' beside it.
    ''' </summary>
    Public Property operationMaskSupplied() As Boolean
        Get
            Return Me.operationMaskSuppliedField
        End Get
        Set
            Me.operationMaskSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' New instances hold Nothing here; a caller who wants to send boot flags must create a
    ''' SoftwarePackageProcedureBootMask2 first, because the getter never creates one on demand.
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
    
    ''' <summary>
    ''' Independent of bootBeforeMask unless both were given the same object; the after mask can be
    ''' set while the before mask stays Nothing, and only the Nothing one is left out of the XML.
    ''' </summary>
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
    ''' A Nothing id is written as a nil element; no format check is made on the identifier text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property dependancyQueryId() As String
        Get
            Return Me.dependancyQueryIdField
        End Get
        Set
            Me.dependancyQueryIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last member of the class; XmlSerializer generally writes elements in declaration order, so
    ''' moving properties around can change the element order sent on the wire.
    ''' </summary>
    Public Property dependancyQueryIdSupplied() As Boolean
        Get
            Return Me.dependancyQueryIdSuppliedField
        End Get
        Set
            Me.dependancyQueryIdSuppliedField = value
        End Set
    End Property
End Class

''' <summary>
''' Groups twenty independent on/off switches for a procedure, each a private Boolean behind a
''' public property; all twenty are written as true or false on every serialization, since Boolean
''' has no absent state. It holds the same eighteen switches as
''' SoftwarePackageProcedureOperationMask4, in the same order, plus rollupInstall and
''' rollupConfigure at the end. DesignerCategory("code") makes Visual Studio open the type as code
''' rather than as a designer surface.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class SoftwarePackageProcedureOperationMask5
    
    ''' <summary>
    ''' Every switch starts False, so a freshly created mask sends false for all twenty unless the
    ''' caller turns some on.
    ''' </summary>
    Private offlineField As Boolean
    
    Private promptField As Boolean
    
    Private calendarControlField As Boolean
    
    Private shieldField As Boolean
    
    Private lockField As Boolean
    
    Private noPromptCancelField As Boolean
    
    Private backgroundField As Boolean
    
    Private rerunField As Boolean
    
    Private permActAreaField As Boolean
    
    Private execPromptTimeoutField As Boolean
    
    Private resolveQueryGroupsField As Boolean
    
    Private autoDeliverItemField As Boolean
    
    Private defaultItemProcField As Boolean
    
    Private renewFailedOnlyField As Boolean
    
    Private useDefaultJobMessageField As Boolean
    
    Private excludeFromRACField As Boolean
    
    Private runAtShutDownField As Boolean
    
    Private enableUserInteractionField As Boolean
    
    Private rollupInstallField As Boolean
    
    Private rollupConfigureField As Boolean
    
    ''' <summary>
    ''' Property names become the element names inside the mask element, so renaming any of them
    ''' changes the XML the mask produces.
    ''' </summary>
    Public Property offline() As Boolean
        Get
            Return Me.offlineField
        End Get
        Set
            Me.offlineField = value
        End Set
    End Property
    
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
    
    Public Property lock() As Boolean
        Get
            Return Me.lockField
        End Get
        Set
            Me.lockField = value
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
    
    Public Property background() As Boolean
        Get
            Return Me.backgroundField
        End Get
        Set
            Me.backgroundField = value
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
    
    Public Property permActArea() As Boolean
        Get
            Return Me.permActAreaField
        End Get
        Set
            Me.permActAreaField = value
        End Set
    End Property
    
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
    
    Public Property renewFailedOnly() As Boolean
        Get
            Return Me.renewFailedOnlyField
        End Get
        Set
            Me.renewFailedOnlyField = value
        End Set
    End Property
    
    Public Property useDefaultJobMessage() As Boolean
        Get
            Return Me.useDefaultJobMessageField
        End Get
        Set
            Me.useDefaultJobMessageField = value
        End Set
    End Property
    
    Public Property excludeFromRAC() As Boolean
        Get
            Return Me.excludeFromRACField
        End Get
        Set
            Me.excludeFromRACField = value
        End Set
    End Property
    
    Public Property runAtShutDown() As Boolean
        Get
            Return Me.runAtShutDownField
        End Get
        Set
            Me.runAtShutDownField = value
        End Set
    End Property
    
    Public Property enableUserInteraction() As Boolean
        Get
            Return Me.enableUserInteractionField
        End Get
        Set
            Me.enableUserInteractionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' rollupInstall and rollupConfigure exist only in this class; it shares no base type with
    ''' SoftwarePackageProcedureOperationMask4, so moving settings between the two means copying the
    ''' shared flags one by one.
    ''' </summary>
    Public Property rollupInstall() As Boolean
        Get
            Return Me.rollupInstallField
        End Get
        Set
            Me.rollupInstallField = value
        End Set
    End Property
    
    Public Property rollupConfigure() As Boolean
        Get
            Return Me.rollupConfigureField
        End Get
        Set
            Me.rollupConfigureField = value
        End Set
    End Property
End Class

''' <summary>
''' Six independent Boolean flags for reboot, logoff and shutdown choices. The class keeps no rule
''' among them, so combinations such as noReboot and reboot both True are stored and sent exactly as
''' set. This one class serves as both bootBeforeMask and bootAfterMask in all four request classes
''' here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class SoftwarePackageProcedureBootMask2
    
    ''' <summary>
    ''' All six flags start False, so a new instance sends six false elements.
    ''' </summary>
    Private noRebootField As Boolean
    
    Private rebootField As Boolean
    
    Private logoffField As Boolean
    
    Private rebootAfterLastField As Boolean
    
    Private logoffAfterLastField As Boolean
    
    Private shutdownAfterLastField As Boolean
    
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
    ''' The AfterLast flags are separate fields from reboot and logoff; setting rebootAfterLast
    ''' neither sets nor clears reboot.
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
    
    ''' <summary>
    ''' Last of the six flags; a Nothing BootMask2 reference on the owning class omits all six,
    ''' while an instance with every flag False still writes six elements.
    ''' </summary>
    Public Property shutdownAfterLast() As Boolean
        Get
            Return Me.shutdownAfterLastField
        End Get
        Set
            Me.shutdownAfterLastField = value
        End Set
    End Property
End Class

''' <summary>
''' Same fields, order and Supplied pairing as SetSoftwarePackageProcedureProperties5; the only
''' difference is that operationMask is typed SoftwarePackageProcedureOperationMask4, which lacks
''' rollupInstall and rollupConfigure, so those two switches cannot be expressed through this class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class SetSoftwarePackageProcedureProperties4
    
    ''' <summary>
    ''' Fields mirror those of the five variant one for one, so values can be copied field by field
    ''' between the two, apart from operationMask.
    ''' </summary>
    Private softwarePackageProcedureNameField As String
    
    Private softwarePackageProcedureNameSuppliedField As Boolean
    
    Private softwarePackageProcedureTaskField As SoftwarePackageProcedureTask
    
    Private softwarePackageProcedureTaskSuppliedField As Boolean
    
    Private softwarePackageProcedureTypeField As Integer
    
    Private softwarePackageProcedureTypeSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    Private userSelectableField As Boolean
    
    Private userSelectableSuppliedField As Boolean
    
    Private operatingSystemTypeField As Long
    
    Private operatingSystemTypeSuppliedField As Boolean
    
    Private procToRunField As String
    
    Private procToRunSuppliedField As Boolean
    
    Private subPathField As String
    
    Private subPathSuppliedField As Boolean
    
    Private softwarePackageVolumeIdField As String
    
    Private softwarePackageVolumeIdSuppliedField As Boolean
    
    Private parametersField As String
    
    Private parametersSuppliedField As Boolean
    
    ''' <summary>
    ''' Typed to the eighteen-switch mask; a Nothing reference omits the operationMask element, just
    ''' as in the five variant.
    ''' </summary>
    Private operationMaskField As SoftwarePackageProcedureOperationMask4
    
    Private operationMaskSuppliedField As Boolean
    
    Private bootBeforeMaskField As SoftwarePackageProcedureBootMask2
    
    Private bootBeforeMaskSuppliedField As Boolean
    
    Private bootAfterMaskField As SoftwarePackageProcedureBootMask2
    
    Private bootAfterMaskSuppliedField As Boolean
    
    Private dependancyQueryIdField As String
    
    Private dependancyQueryIdSuppliedField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    
    ''' <summary>
    ''' Same Integer mapping as in the five variant; with Option Strict Off, a String such as "7"
    ''' assigned by a caller becomes 7 before the setter runs, and a non-numeric string throws
    ''' InvalidCastException.
    ''' </summary>
    Public Property softwarePackageProcedureType() As Integer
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
    
    Public Property operatingSystemTypeSupplied() As Boolean
        Get
            Return Me.operatingSystemTypeSuppliedField
        End Get
        Set
            Me.operatingSystemTypeSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    ''' Accepts only SoftwarePackageProcedureOperationMask4; the stored reference is returned
    ''' unchanged, so later edits to that mask object show up when this object is serialized.
    ''' </summary>
    Public Property operationMask() As SoftwarePackageProcedureOperationMask4
        Get
            Return Me.operationMaskField
        End Get
        Set
            Me.operationMaskField = value
        End Set
    End Property
    
    ''' <summary>
    ''' As in the five variant, this flag is not derived from operationMask; check both when
    ''' building a request from another object.
    ''' </summary>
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property dependancyQueryId() As String
        Get
            Return Me.dependancyQueryIdField
        End Get
        Set
            Me.dependancyQueryIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Closes the same sequence of Supplied pairs as the five variant, so a converter between the
    ''' two classes can map every member by name except operationMask.
    ''' </summary>
    Public Property dependancyQueryIdSupplied() As Boolean
        Get
            Return Me.dependancyQueryIdSuppliedField
        End Get
        Set
            Me.dependancyQueryIdSuppliedField = value
        End Set
    End Property
End Class

''' <summary>
''' Eighteen on/off switches, identical in name and order to the first eighteen of
''' SoftwarePackageProcedureOperationMask5; every one is written on each serialization, starting
''' from False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class SoftwarePackageProcedureOperationMask4
    
    ''' <summary>
    ''' Starts False like every switch here; no constructor sets defaults.
    ''' </summary>
    Private offlineField As Boolean
    
    Private promptField As Boolean
    
    Private calendarControlField As Boolean
    
    Private shieldField As Boolean
    
    Private lockField As Boolean
    
    Private noPromptCancelField As Boolean
    
    Private backgroundField As Boolean
    
    Private rerunField As Boolean
    
    Private permActAreaField As Boolean
    
    Private execPromptTimeoutField As Boolean
    
    Private resolveQueryGroupsField As Boolean
    
    Private autoDeliverItemField As Boolean
    
    Private defaultItemProcField As Boolean
    
    Private renewFailedOnlyField As Boolean
    
    Private useDefaultJobMessageField As Boolean
    
    Private excludeFromRACField As Boolean
    
    Private runAtShutDownField As Boolean
    
    Private enableUserInteractionField As Boolean
    
    Public Property offline() As Boolean
        Get
            Return Me.offlineField
        End Get
        Set
            Me.offlineField = value
        End Set
    End Property
    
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
    
    Public Property lock() As Boolean
        Get
            Return Me.lockField
        End Get
        Set
            Me.lockField = value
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
    
    Public Property background() As Boolean
        Get
            Return Me.backgroundField
        End Get
        Set
            Me.backgroundField = value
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
    
    Public Property permActArea() As Boolean
        Get
            Return Me.permActAreaField
        End Get
        Set
            Me.permActAreaField = value
        End Set
    End Property
    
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
    
    Public Property renewFailedOnly() As Boolean
        Get
            Return Me.renewFailedOnlyField
        End Get
        Set
            Me.renewFailedOnlyField = value
        End Set
    End Property
    
    Public Property useDefaultJobMessage() As Boolean
        Get
            Return Me.useDefaultJobMessageField
        End Get
        Set
            Me.useDefaultJobMessageField = value
        End Set
    End Property
    
    Public Property excludeFromRAC() As Boolean
        Get
            Return Me.excludeFromRACField
        End Get
        Set
            Me.excludeFromRACField = value
        End Set
    End Property
    
    Public Property runAtShutDown() As Boolean
        Get
            Return Me.runAtShutDownField
        End Get
        Set
            Me.runAtShutDownField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last switch of this class; the five variant continues with rollupInstall and rollupConfigure
    ''' after this one.
    ''' </summary>
    Public Property enableUserInteraction() As Boolean
        Get
            Return Me.enableUserInteractionField
        End Get
        Set
            Me.enableUserInteractionField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes a new procedure to add with new files. Compared with
''' SetSoftwarePackageProcedureProperties5 it has no subPath or softwarePackageVolumeId, and name,
''' task, type, operatingSystemType and procToRun carry no Supplied flag, so those five are always
''' written with whatever they hold: 0 for unset numbers, nil for unset strings. Comment,
''' userSelectable, parameters, the three masks and dependancyQueryId keep their Supplied pairs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CreateAddedProcedureWithNewFilesProperties2
    
    ''' <summary>
    ''' No Supplied partner here; a Nothing name still goes out as a nil element because of
    ''' IsNullable on its property.
    ''' </summary>
    Private softwarePackageProcedureNameField As String
    
    Private softwarePackageProcedureTaskField As SoftwarePackageProcedureTask
    
    ''' <summary>
    ''' With no Supplied flag, the Integer default 0 is sent whenever the caller leaves the type
    ''' unset; the same holds for the Long operatingSystemType below.
    ''' </summary>
    Private softwarePackageProcedureTypeField As Integer
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    Private userSelectableField As Boolean
    
    Private userSelectableSuppliedField As Boolean
    
    Private operatingSystemTypeField As Long
    
    Private procToRunField As String
    
    Private parametersField As String
    
    Private parametersSuppliedField As Boolean
    
    ''' <summary>
    ''' Uses the twenty-switch mask, which is the only thing that separates this class from
    ''' CreateAddedProcedureWithNewFilesProperties.
    ''' </summary>
    Private operationMaskField As SoftwarePackageProcedureOperationMask5
    
    Private operationMaskSuppliedField As Boolean
    
    Private bootBeforeMaskField As SoftwarePackageProcedureBootMask2
    
    Private bootBeforeMaskSuppliedField As Boolean
    
    Private bootAfterMaskField As SoftwarePackageProcedureBootMask2
    
    Private bootAfterMaskSuppliedField As Boolean
    
    Private dependancyQueryIdField As String
    
    Private dependancyQueryIdSuppliedField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    ''' procToRun has no Supplied pair in this class, so its value element, nil when Nothing, is the
    ''' only signal the XML carries for it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property procToRun() As String
        Get
            Return Me.procToRunField
        End Get
        Set
            Me.procToRunField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property parameters() As String
        Get
            Return Me.parametersField
        End Get
        Set
            Me.parametersField = value
        End Set
    End Property
    
    ''' <summary>
    ''' parameters keeps a Supplied partner in this class even though procToRun has none.
    ''' </summary>
    Public Property parametersSupplied() As Boolean
        Get
            Return Me.parametersSuppliedField
        End Get
        Set
            Me.parametersSuppliedField = value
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property dependancyQueryId() As String
        Get
            Return Me.dependancyQueryIdField
        End Get
        Set
            Me.dependancyQueryIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this flag True while dependancyQueryId is still Nothing produces a true flag next to
    ''' a nil element.
    ''' </summary>
    Public Property dependancyQueryIdSupplied() As Boolean
        Get
            Return Me.dependancyQueryIdSuppliedField
        End Get
        Set
            Me.dependancyQueryIdSuppliedField = value
        End Set
    End Property
End Class

''' <summary>
''' Same shape as CreateAddedProcedureWithNewFilesProperties2 except that operationMask is
''' SoftwarePackageProcedureOperationMask4; a caller holding a five mask must copy the eighteen
''' shared flags into a four mask to use this class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CreateAddedProcedureWithNewFilesProperties
    
    Private softwarePackageProcedureNameField As String
    
    Private softwarePackageProcedureTaskField As SoftwarePackageProcedureTask
    
    Private softwarePackageProcedureTypeField As Integer
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    Private userSelectableField As Boolean
    
    Private userSelectableSuppliedField As Boolean
    
    ''' <summary>
    ''' operatingSystemType follows the userSelectable pair; as in the two variant it has no flag to
    ''' mark it unset, so 0 is sent when the caller leaves it alone.
    ''' </summary>
    Private operatingSystemTypeField As Long
    
    Private procToRunField As String
    
    Private parametersField As String
    
    Private parametersSuppliedField As Boolean
    
    ''' <summary>
    ''' Holds the eighteen-switch mask by reference; when it is Nothing the element is omitted while
    ''' operationMaskSupplied is still written.
    ''' </summary>
    Private operationMaskField As SoftwarePackageProcedureOperationMask4
    
    Private operationMaskSuppliedField As Boolean
    
    Private bootBeforeMaskField As SoftwarePackageProcedureBootMask2
    
    Private bootBeforeMaskSuppliedField As Boolean
    
    Private bootAfterMaskField As SoftwarePackageProcedureBootMask2
    
    Private bootAfterMaskSuppliedField As Boolean
    
    Private dependancyQueryIdField As String
    
    Private dependancyQueryIdSuppliedField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property procToRun() As String
        Get
            Return Me.procToRunField
        End Get
        Set
            Me.procToRunField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    ''' Accepts only SoftwarePackageProcedureOperationMask4; it returns the stored reference, so
    ''' changes made through it after assignment show up when the object is serialized.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property dependancyQueryId() As String
        Get
            Return Me.dependancyQueryIdField
        End Get
        Set
            Me.dependancyQueryIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Ends the same member sequence as the two variant, so converting between the two Create
    ''' classes touches only operationMask, and every other member copies across as is.
    ''' </summary>
    Public Property dependancyQueryIdSupplied() As Boolean
        Get
            Return Me.dependancyQueryIdSuppliedField
        End Get
        Set
            Me.dependancyQueryIdSuppliedField = value
        End Set
    End Property
End Class
