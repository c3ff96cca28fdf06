' Defines data classes that XmlSerializer turns into XML elements and reads back from them. The
' classes cover distribution containers, ordering of software items, domain groups and domains.
' Each class keeps its values in private fields behind read/write properties that do no checks, so
' any value a caller sets is serialized unchanged. Element order follows the order the properties
' are declared in. Several classes pair a value with a ...Supplied Boolean, and two ...Required
' classes hold one flag for each property of a matching properties class. The code only stores
' these flags and ties them to nothing else. Option Strict Off lets this file use implicit
' narrowing conversions and late binding.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Every class in this file carries the same five attributes. Serializable allows runtime
''' serialization of the private fields, and DebuggerStepThrough makes the debugger step over the
''' accessors. DesignerCategory("code") opens the class in code view rather than a designer. XmlType
''' places each type in one shared schema namespace, so editing that namespace on one class changes
''' the XML names the serializer writes and expects for that type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class DistributionContainerPropertiesRequired
    Inherits Object
    
    ''' <summary>
    ''' Holds one Boolean flag for each property of DistributionContainerProperties, with matching
    ''' names and in the same order, ten in all. A new instance has every flag False, and all ten
    ''' elements are written as false unless the caller sets them.
    ''' </summary>
    Private distributionContainerIdRequiredField As Boolean
    
    Private distributionContainerNameRequiredField As Boolean
    
    Private priorityRequiredField As Boolean
    
    Private distributionStatusRequiredField As Boolean
    
    Private distributionPermissionMaskRequiredField As Boolean
    
    Private regDateTimeRequiredField As Boolean
    
    Private distDateTimeRequiredField As Boolean
    
    Private haltDateTimeRequiredField As Boolean
    
    Private noOfDistributionDomainsRequiredField As Boolean
    
    ''' <summary>
    ''' This is the last of the ten flags and matches ahdInfo, the last property of
    ''' DistributionContainerProperties. If a property is added there, a matching flag here keeps
    ''' the two lists aligned.
    ''' </summary>
    Private ahdInfoRequiredField As Boolean
    
    '''<remarks/>
    Public Property distributionContainerIdRequired() As Boolean
        Get
            ' Each getter returns the stored field unchanged. Because Boolean has no unset state,
            ' a flag that was never assigned serializes the same as one set to False.
            Return Me.distributionContainerIdRequiredField
        End Get
        Set
            Me.distributionContainerIdRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property distributionContainerNameRequired() As Boolean
        Get
            Return Me.distributionContainerNameRequiredField
        End Get
        Set
            Me.distributionContainerNameRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property priorityRequired() As Boolean
        Get
            Return Me.priorityRequiredField
        End Get
        Set
            Me.priorityRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property distributionStatusRequired() As Boolean
        Get
            Return Me.distributionStatusRequiredField
        End Get
        Set
            Me.distributionStatusRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property distributionPermissionMaskRequired() As Boolean
        Get
            Return Me.distributionPermissionMaskRequiredField
        End Get
        Set
            Me.distributionPermissionMaskRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property regDateTimeRequired() As Boolean
        Get
            Return Me.regDateTimeRequiredField
        End Get
        Set
            Me.regDateTimeRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property distDateTimeRequired() As Boolean
        Get
            Return Me.distDateTimeRequiredField
        End Get
        Set
            Me.distDateTimeRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property haltDateTimeRequired() As Boolean
        Get
            Return Me.haltDateTimeRequiredField
        End Get
        Set
            Me.haltDateTimeRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property noOfDistributionDomainsRequired() As Boolean
        Get
            Return Me.noOfDistributionDomainsRequiredField
        End Get
        Set
            Me.noOfDistributionDomainsRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ahdInfoRequired() As Boolean
        Get
            Return Me.ahdInfoRequiredField
        End Get
        Set
            Me.ahdInfoRequiredField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class NoOfDistributionDomains
    Inherits Object
    
    ''' <summary>
    ''' Five 64-bit counters, each starting at 0 and each written as its own element in declaration
    ''' order. Nothing here relates the counts to each other; the code never sums or compares them.
    ''' </summary>
    Private totalNoOfDomainsField As Long
    
    Private noOfDomainsWaitingField As Long
    
    Private noOfDomainsActiveField As Long
    
    Private noOfDomainsFailedField As Long
    
    Private noOfDomainsOKField As Long
    
    '''<remarks/>
    Public Property totalNoOfDomains() As Long
        Get
            ' The setters accept any Long, including negatives. A fresh instance serializes as
            ' five elements holding 0, so a zero count cannot be told apart from a count that was
            ' never filled in.
            Return Me.totalNoOfDomainsField
        End Get
        Set
            Me.totalNoOfDomainsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property noOfDomainsWaiting() As Long
        Get
            Return Me.noOfDomainsWaitingField
        End Get
        Set
            Me.noOfDomainsWaitingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property noOfDomainsActive() As Long
        Get
            Return Me.noOfDomainsActiveField
        End Get
        Set
            Me.noOfDomainsActiveField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property noOfDomainsFailed() As Long
        Get
            Return Me.noOfDomainsFailedField
        End Get
        Set
            Me.noOfDomainsFailedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property noOfDomainsOK() As Long
        Get
            Return Me.noOfDomainsOKField
        End Get
        Set
            Me.noOfDomainsOKField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class DistributionPermissionMask
    Inherits Object
    
    ''' <summary>
    ''' Five separate Boolean permissions, each written as its own true/false element. There is no
    ''' single packed number here, so callers read or set each permission on its own property.
    ''' </summary>
    Private deleteAllowedField As Boolean
    
    Private haltAllowedField As Boolean
    
    Private renewAllowedField As Boolean
    
    Private resumeAllowedField As Boolean
    
    Private sendAllowedField As Boolean
    
    '''<remarks/>
    Public Property deleteAllowed() As Boolean
        Get
            ' A newly created mask has every permission False until each one is set.
            Return Me.deleteAllowedField
        End Get
        Set
            Me.deleteAllowedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property haltAllowed() As Boolean
        Get
            Return Me.haltAllowedField
        End Get
        Set
            Me.haltAllowedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property renewAllowed() As Boolean
        Get
            Return Me.renewAllowedField
        End Get
        Set
            Me.renewAllowedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property resumeAllowed() As Boolean
        Get
            Return Me.resumeAllowedField
        End Get
        Set
            Me.resumeAllowedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sendAllowed() As Boolean
        Get
            Return Me.sendAllowedField
        End Get
        Set
            Me.sendAllowedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class DistributionContainerProperties
    Inherits Object
    
    ''' <summary>
    ''' Describes a distribution container through strings, a Long priority, an enum, three Date
    ''' values and two nested objects, DistributionPermissionMask and NoOfDistributionDomains. The
    ''' nested objects are held by reference, so serializing this class also writes their elements
    ''' inside its own.
    ''' </summary>
    Private distributionContainerIdField As String
    
    Private distributionContainerNameField As String
    
    Private priorityField As Long
    
    ''' <summary>
    ''' XmlSerializer writes and reads this enum by its member names, not its numeric values. An XML
    ''' value that names no member of the enum fails to deserialize.
    ''' </summary>
    Private distributionStatusField As DistributionStatus
    
    ''' <summary>
    ''' Starts as Nothing. Because of IsNullable on its property, a missing mask is written as an
    ''' empty element marked xsi:nil rather than left out.
    ''' </summary>
    Private distributionPermissionMaskField As DistributionPermissionMask
    
    ''' <summary>
    ''' The three Date fields start at Date.MinValue. An instance that never has these set
    ''' serializes them as the first instant of year 1, not as absent elements.
    ''' </summary>
    Private regDateTimeField As Date
    
    Private distDateTimeField As Date
    
    Private haltDateTimeField As Date
    
    Private noOfDistributionDomainsField As NoOfDistributionDomains
    
    Private ahdInfoField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property distributionContainerId() As String
        Get
            ' With IsNullable set, Nothing becomes an element marked xsi:nil and an empty string
            ' becomes an empty element. The two stay distinct after a round trip through XML.
            Return Me.distributionContainerIdField
        End Get
        Set
            Me.distributionContainerIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property distributionContainerName() As String
        Get
            Return Me.distributionContainerNameField
        End Get
        Set
            Me.distributionContainerNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property priority() As Long
        Get
            Return Me.priorityField
        End Get
        Set
            ' Priority is stored as given, with no range check; any 64-bit value, including 0 and
            ' negatives, is accepted and sent.
            Me.priorityField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property distributionStatus() As DistributionStatus
        Get
            Return Me.distributionStatusField
        End Get
        Set
            Me.distributionStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property distributionPermissionMask() As DistributionPermissionMask
        Get
            ' Returns the stored instance itself rather than a copy. Changing a permission through
            ' this reference changes this container's mask too.
            Return Me.distributionPermissionMaskField
        End Get
        Set
            ' Stores the reference the caller passes. Two containers given the same mask object
            ' share it, so a change made through one shows in the other.
            Me.distributionPermissionMaskField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property regDateTime() As Date
        Get
            Return Me.regDateTimeField
        End Get
        Set
            Me.regDateTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property distDateTime() As Date
        Get
            Return Me.distDateTimeField
        End Get
        Set
            Me.distDateTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property haltDateTime() As Date
        Get
            Return Me.haltDateTimeField
        End Get
        Set
            Me.haltDateTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property noOfDistributionDomains() As NoOfDistributionDomains
        Get
            ' As with the permission mask, the counters object is returned by reference. A caller
            ' must check it for Nothing before reading counts, since it starts unset.
            Return Me.noOfDistributionDomainsField
        End Get
        Set
            Me.noOfDistributionDomainsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ahdInfo() As String
        Get
            Return Me.ahdInfoField
        End Get
        Set
            ' ahdInfo is the only free-text field of this class apart from the id and name. Like
            ' them, it keeps Nothing and an empty string apart through xsi:nil.
            Me.ahdInfoField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class DeliveryDistributionContainerProperties
    Inherits Object
    
    ''' <summary>
    ''' Carries a container id plus two Date values, each with its own ...Supplied flag.
    ''' XmlSerializer treats only properties ending in "Specified" as presence markers, so these
    ''' flags are plain Boolean elements. Both each Date and its flag are always written.
    ''' </summary>
    Private distributionContainerIdField As String
    
    ''' <summary>
    ''' If distributionDateTime is never set and distributionDateTimeSupplied is False, the XML
    ''' still contains 0001-01-01T00:00:00 for the date and false for the flag. Only the flag says
    ''' whether the date means anything.
    ''' </summary>
    Private distributionDateTimeField As Date
    
    Private distributionDateTimeSuppliedField As Boolean
    
    Private haltDateTimeField As Date
    
    ''' <summary>
    ''' Nothing links haltDateTimeSupplied to haltDateTime. The caller keeps the pair consistent by
    ''' setting the flag whenever the date is meant to be used.
    ''' </summary>
    Private haltDateTimeSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property distributionContainerId() As String
        Get
            Return Me.distributionContainerIdField
        End Get
        Set
            Me.distributionContainerIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property distributionDateTime() As Date
        Get
            Return Me.distributionDateTimeField
        End Get
        Set
            ' Setting the date leaves distributionDateTimeSupplied as it was. A caller who assigns
            ' a date but forgets the flag sends a real date paired with false.
            Me.distributionDateTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property distributionDateTimeSupplied() As Boolean
        Get
            Return Me.distributionDateTimeSuppliedField
        End Get
        Set
            Me.distributionDateTimeSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property haltDateTime() As Date
        Get
            Return Me.haltDateTimeField
        End Get
        Set
            Me.haltDateTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property haltDateTimeSupplied() As Boolean
        Get
            Return Me.haltDateTimeSuppliedField
        End Get
        Set
            Me.haltDateTimeSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SetDistributionContainerProperties
    Inherits Object
    
    ''' <summary>
    ''' Holds the two container settings that can be changed, priority and ahdInfo, each next to a
    ''' ...Supplied flag. All four elements are written on every serialization, whatever the flags
    ''' say.
    ''' </summary>
    Private priorityField As Long
    
    Private prioritySuppliedField As Boolean
    
    ''' <summary>
    ''' ahdInfo can be Nothing, empty or text, independently of ahdInfoSupplied. For example,
    ''' Nothing with the flag True sends an xsi:nil element next to true, while Nothing with the
    ''' flag False sends the same nil element next to false.
    ''' </summary>
    Private ahdInfoField As String
    
    Private ahdInfoSuppliedField As Boolean
    
    '''<remarks/>
    Public Property priority() As Long
        Get
            Return Me.priorityField
        End Get
        Set
            ' Assigning priority does not set prioritySupplied. Both must be assigned for the
            ' value to be marked as supplied.
            Me.priorityField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property prioritySupplied() As Boolean
        Get
            Return Me.prioritySuppliedField
        End Get
        Set
            Me.prioritySuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ahdInfo() As String
        Get
            Return Me.ahdInfoField
        End Get
        Set
            Me.ahdInfoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ahdInfoSupplied() As Boolean
        Get
            Return Me.ahdInfoSuppliedField
        End Get
        Set
            Me.ahdInfoSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SoftwareJobContainerOrder
    Inherits Object
    
    ''' <summary>
    ''' Pairs a software job container id with a position and a positionSupplied flag.
    ''' SoftwarePolicyOrder, SoftwarePackageProcedureOrder and SoftwarePackageOrder below have the
    ''' same three-field shape, with only the id field differing.
    ''' </summary>
    Private softwareJobContainerIdField As String
    
    ''' <summary>
    ''' The position is a Long with no bounds check. Left unset it stays 0 and is still written, so
    ''' positionSupplied is the only marker of whether 0 was meant.
    ''' </summary>
    Private positionField As Long
    
    Private positionSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwareJobContainerId() As String
        Get
            ' Nothing is written as an xsi:nil element because of IsNullable, so an order entry
            ' without an id still produces an element.
            Return Me.softwareJobContainerIdField
        End Get
        Set
            Me.softwareJobContainerIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property position() As Long
        Get
            Return Me.positionField
        End Get
        Set
            Me.positionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property positionSupplied() As Boolean
        Get
            Return Me.positionSuppliedField
        End Get
        Set
            Me.positionSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SoftwarePolicyOrder
    Inherits Object
    
    ''' <summary>
    ''' Same id, position and flag layout as SoftwareJobContainerOrder, keyed by a software policy
    ''' id instead.
    ''' </summary>
    Private softwarePolicyIdField As String
    
    Private positionField As Long
    
    Private positionSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePolicyId() As String
        Get
            Return Me.softwarePolicyIdField
        End Get
        Set
            Me.softwarePolicyIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property position() As Long
        Get
            Return Me.positionField
        End Get
        Set
            ' No check ties position to positionSupplied. Setting one does not change the other.
            Me.positionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property positionSupplied() As Boolean
        Get
            Return Me.positionSuppliedField
        End Get
        Set
            Me.positionSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SoftwarePackageProcedureOrder
    Inherits Object
    
    ''' <summary>
    ''' Same layout again, keyed by a software package procedure id.
    ''' </summary>
    Private softwarePackageProcedureIdField As String
    
    Private positionField As Long
    
    Private positionSuppliedField As Boolean
    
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
    Public Property position() As Long
        Get
            Return Me.positionField
        End Get
        Set
            Me.positionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property positionSupplied() As Boolean
        Get
            Return Me.positionSuppliedField
        End Get
        Set
            Me.positionSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SoftwarePackageOrder
    Inherits Object
    
    ''' <summary>
    ''' Same layout again, keyed by a software package id.
    ''' </summary>
    Private softwarePackageIdField As String
    
    Private positionField As Long
    
    Private positionSuppliedField As Boolean
    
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
    Public Property position() As Long
        Get
            Return Me.positionField
        End Get
        Set
            ' Position values are not compared across instances, so duplicate or skipped positions
            ' in a set of orders are not detected here.
            Me.positionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property positionSupplied() As Boolean
        Get
            Return Me.positionSuppliedField
        End Get
        Set
            Me.positionSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CreateDistributionContainerProperties
    Inherits Object
    
    ''' <summary>
    ''' Input for creating a container: a name with no presence flag, plus priority and ahdInfo,
    ''' each with a ...Supplied flag. The name element is always written, as xsi:nil when it is
    ''' Nothing.
    ''' </summary>
    Private nameField As String
    
    Private priorityField As Long
    
    Private prioritySuppliedField As Boolean
    
    Private ahdInfoField As String
    
    Private ahdInfoSuppliedField As Boolean
    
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
    Public Property priority() As Long
        Get
            ' Priority defaults to 0 and is written even when prioritySupplied is False. The flag
            ' is the only marker of whether that 0 was chosen.
            Return Me.priorityField
        End Get
        Set
            Me.priorityField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property prioritySupplied() As Boolean
        Get
            Return Me.prioritySuppliedField
        End Get
        Set
            Me.prioritySuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ahdInfo() As String
        Get
            Return Me.ahdInfoField
        End Get
        Set
            ' Stores the text exactly as given. No trimming, length limit or check against
            ' ahdInfoSupplied is applied.
            Me.ahdInfoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ahdInfoSupplied() As Boolean
        Get
            Return Me.ahdInfoSuppliedField
        End Get
        Set
            Me.ahdInfoSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class DomainPropertyFilter
    Inherits Object
    
    ''' <summary>
    ''' Combines a DomainProperty enum value with both a string and a numeric search value. Both
    ''' search values are always serialized, so a filter written with only searchString set still
    ''' carries searchValue as 0.
    ''' </summary>
    Private domainPropertyField As DomainProperty
    
    Private searchStringField As String
    
    Private searchValueField As Long
    
    '''<remarks/>
    Public Property domainProperty() As DomainProperty
        Get
            Return Me.domainPropertyField
        End Get
        Set
            Me.domainPropertyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property searchString() As String
        Get
            Return Me.searchStringField
        End Get
        Set
            ' Nothing is sent as an xsi:nil element and an empty string as an empty element, so
            ' these are two distinct search strings in the XML.
            Me.searchStringField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property searchValue() As Long
        Get
            Return Me.searchValueField
        End Get
        Set
            ' A plain 64-bit value with no range check. This class does not choose between
            ' searchString and searchValue.
            Me.searchValueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SetDomainGroupProperties
    Inherits Object
    
    ''' <summary>
    ''' Holds the editable fields of a domain group, label and description, each paired with a
    ''' ...Supplied flag. All four elements are always written.
    ''' </summary>
    Private groupLabelField As String
    
    Private groupLabelSuppliedField As Boolean
    
    Private groupDescriptionField As String
    
    Private groupDescriptionSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property groupLabel() As String
        Get
            Return Me.groupLabelField
        End Get
        Set
            ' The label can be set to Nothing while groupLabelSupplied is True, which sends a nil
            ' label marked as supplied.
            Me.groupLabelField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property groupLabelSupplied() As Boolean
        Get
            Return Me.groupLabelSuppliedField
        End Get
        Set
            Me.groupLabelSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property groupDescription() As String
        Get
            Return Me.groupDescriptionField
        End Get
        Set
            Me.groupDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property groupDescriptionSupplied() As Boolean
        Get
            Return Me.groupDescriptionSuppliedField
        End Get
        Set
            Me.groupDescriptionSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CreateDomainGroupProperties
    Inherits Object
    
    ''' <summary>
    ''' Input for creating a domain group. groupLabel has no presence flag, while groupDescription
    ''' is paired with groupDescriptionSupplied.
    ''' </summary>
    Private groupLabelField As String
    
    Private groupDescriptionField As String
    
    Private groupDescriptionSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property groupLabel() As String
        Get
            Return Me.groupLabelField
        End Get
        Set
            Me.groupLabelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property groupDescription() As String
        Get
            Return Me.groupDescriptionField
        End Get
        Set
            ' Assigning a description leaves groupDescriptionSupplied as it was. The caller sets
            ' both for the description to count as given.
            Me.groupDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property groupDescriptionSupplied() As Boolean
        Get
            Return Me.groupDescriptionSuppliedField
        End Get
        Set
            Me.groupDescriptionSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class DomainGroupProperties
    Inherits Object
    
    ''' <summary>
    ''' Describes a domain group: identifiers, text, an inheritance enum, and creation and
    ''' last-update user and date pairs. Its eight properties correspond to the eight flags in
    ''' DomainGroupPropertiesRequired, though the two classes list them in a different order.
    ''' </summary>
    Private groupUUIDField As String
    
    Private groupLabelField As String
    
    Private groupDescriptionField As String
    
    ''' <summary>
    ''' Written by enum member name. An XML value with no matching member of GroupInheritance fails
    ''' to deserialize.
    ''' </summary>
    Private groupInheritanceField As GroupInheritance
    
    Private creationUserField As String
    
    ''' <summary>
    ''' Both Date fields start at Date.MinValue. A group object that never receives these values
    ''' serializes them as the first instant of year 1.
    ''' </summary>
    Private creationDateField As Date
    
    Private lastUpdatedUserField As String
    
    Private lastUpdatedDateField As Date
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property groupUUID() As String
        Get
            Return Me.groupUUIDField
        End Get
        Set
            Me.groupUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property groupLabel() As String
        Get
            ' Returns the label as stored, which may be Nothing when the XML held an xsi:nil
            ' element.
            Return Me.groupLabelField
        End Get
        Set
            Me.groupLabelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property groupDescription() As String
        Get
            Return Me.groupDescriptionField
        End Get
        Set
            Me.groupDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property groupInheritance() As GroupInheritance
        Get
            Return Me.groupInheritanceField
        End Get
        Set
            Me.groupInheritanceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property creationUser() As String
        Get
            Return Me.creationUserField
        End Get
        Set
            Me.creationUserField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property creationDate() As Date
        Get
            Return Me.creationDateField
        End Get
        Set
            Me.creationDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property lastUpdatedUser() As String
        Get
            Return Me.lastUpdatedUserField
        End Get
        Set
            Me.lastUpdatedUserField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property lastUpdatedDate() As Date
        Get
            Return Me.lastUpdatedDateField
        End Get
        Set
            Me.lastUpdatedDateField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class DomainGroupPropertiesRequired
    Inherits Object
    
    ''' <summary>
    ''' Holds eight Integer flags, one for each DomainGroupProperties property, where
    ''' DistributionContainerPropertiesRequired uses Boolean. They serialize as numbers, not
    ''' true/false. Here groupInheritanceRequired comes before groupDescriptionRequired, so the
    ''' element order differs from DomainGroupProperties.
    ''' </summary>
    Private groupUUIDRequiredField As Integer
    
    Private groupLabelRequiredField As Integer
    
    Private groupInheritanceRequiredField As Integer
    
    Private groupDescriptionRequiredField As Integer
    
    Private creationUserRequiredField As Integer
    
    Private creationDateRequiredField As Integer
    
    Private lastUpdatedUserRequiredField As Integer
    
    Private lastUpdatedDateRequiredField As Integer
    
    '''<remarks/>
    Public Property groupUUIDRequired() As Integer
        Get
            ' Any Integer is accepted, and an unset flag is 0. Because element order follows
            ' property order, moving these properties changes the order of elements in the XML.
            Return Me.groupUUIDRequiredField
        End Get
        Set
            Me.groupUUIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property groupLabelRequired() As Integer
        Get
            Return Me.groupLabelRequiredField
        End Get
        Set
            Me.groupLabelRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property groupInheritanceRequired() As Integer
        Get
            Return Me.groupInheritanceRequiredField
        End Get
        Set
            Me.groupInheritanceRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property groupDescriptionRequired() As Integer
        Get
            Return Me.groupDescriptionRequiredField
        End Get
        Set
            Me.groupDescriptionRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property creationUserRequired() As Integer
        Get
            Return Me.creationUserRequiredField
        End Get
        Set
            Me.creationUserRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property creationDateRequired() As Integer
        Get
            ' Like the other seven, this flag is a plain number with no meaning enforced here.
            Return Me.creationDateRequiredField
        End Get
        Set
            Me.creationDateRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property lastUpdatedUserRequired() As Integer
        Get
            Return Me.lastUpdatedUserRequiredField
        End Get
        Set
            Me.lastUpdatedUserRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property lastUpdatedDateRequired() As Integer
        Get
            Return Me.lastUpdatedDateRequiredField
        End Get
        Set
            Me.lastUpdatedDateRequiredField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class DomainProperties
    Inherits Object
    
    ''' <summary>
    ''' Describes a domain through nineteen values: fourteen nullable strings, a DomainType enum,
    ''' two Date values, a Long domain number and a UsageListMask. Each value is written as its own
    ''' element in declaration order.
    ''' </summary>
    Private domainUUIDField As String
    
    Private domainTypeField As DomainType
    
    ''' <summary>
    ''' The parent is held only as a UUID string. Nothing here resolves it to another
    ''' DomainProperties object or checks that it differs from domainUUID.
    ''' </summary>
    Private parentDomainUUIDField As String
    
    Private domainLabelField As String
    
    Private domainDescriptionField As String
    
    Private creationUserField As String
    
    Private creationDateField As Date
    
    Private lastUpdatedUserField As String
    
    Private lastUpdatedDateField As Date
    
    Private contactInformationField As String
    
    Private disHWUUIDField As String
    
    Private dbHostNameField As String
    
    Private dbServerField As String
    
    ''' <summary>
    ''' The database fields are all free strings. Even dbType is text rather than an enum, so any
    ''' value set here is sent unchanged.
    ''' </summary>
    Private dbTypeField As String
    
    Private dbNameField As String
    
    Private dbUserNameField As String
    
    Private dbInstanceField As String
    
    ''' <summary>
    ''' A 64-bit number with no range check, starting at 0 when not filled.
    ''' </summary>
    Private domainNumberField As Long
    
    ''' <summary>
    ''' Typed as UsageListMask, whose members are not shown here. XmlSerializer writes it by member
    ''' name like the other enums.
    ''' </summary>
    Private usageListField As UsageListMask
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property domainUUID() As String
        Get
            Return Me.domainUUIDField
        End Get
        Set
            Me.domainUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property domainType() As DomainType
        Get
            Return Me.domainTypeField
        End Get
        Set
            Me.domainTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property parentDomainUUID() As String
        Get
            ' May return Nothing, which serializes as an xsi:nil element through IsNullable rather
            ' than being left out.
            Return Me.parentDomainUUIDField
        End Get
        Set
            Me.parentDomainUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property domainLabel() As String
        Get
            Return Me.domainLabelField
        End Get
        Set
            Me.domainLabelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property domainDescription() As String
        Get
            Return Me.domainDescriptionField
        End Get
        Set
            Me.domainDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property creationUser() As String
        Get
            Return Me.creationUserField
        End Get
        Set
            Me.creationUserField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property creationDate() As Date
        Get
            Return Me.creationDateField
        End Get
        Set
            Me.creationDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property lastUpdatedUser() As String
        Get
            Return Me.lastUpdatedUserField
        End Get
        Set
            Me.lastUpdatedUserField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property lastUpdatedDate() As Date
        Get
            Return Me.lastUpdatedDateField
        End Get
        Set
            Me.lastUpdatedDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property contactInformation() As String
        Get
            Return Me.contactInformationField
        End Get
        Set
            Me.contactInformationField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property disHWUUID() As String
        Get
            Return Me.disHWUUIDField
        End Get
        Set
            ' disHWUUID is stored as given; no format check is made on it or on any other UUID
            ' string in this class.
            Me.disHWUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property dbHostName() As String
        Get
            Return Me.dbHostNameField
        End Get
        Set
            Me.dbHostNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property dbServer() As String
        Get
            Return Me.dbServerField
        End Get
        Set
            Me.dbServerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property dbType() As String
        Get
            Return Me.dbTypeField
        End Get
        Set
            Me.dbTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property dbName() As String
        Get
            Return Me.dbNameField
        End Get
        Set
            Me.dbNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property dbUserName() As String
        Get
            Return Me.dbUserNameField
        End Get
        Set
            Me.dbUserNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property dbInstance() As String
        Get
            Return Me.dbInstanceField
        End Get
        Set
            Me.dbInstanceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property domainNumber() As Long
        Get
            ' Returns the stored number unchanged. A domain read from XML without a real number
            ' shows 0 here.
            Return Me.domainNumberField
        End Get
        Set
            Me.domainNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property usageList() As UsageListMask
        Get
            Return Me.usageListField
        End Get
        Set
            ' The last property, so usageList is the last element written for a domain. Adding
            ' properties after it puts new elements after it in the XML.
            Me.usageListField = value
        End Set
    End Property
End Class
