' Defines the XML-serializable data shapes that a SOAP client exchanges for software package
' import, software package procedures and dependencies between procedures, all in one XML type
' namespace. Every member is a plain get/set over a private field with no validation, so the
' XmlSerializer reads and writes each public property as a child element named after the property.
' The request shapes pair each value with a separate Boolean flag ending in Supplied. The record
' shapes carry values only. One shape holds a Boolean per field of the dependency record, and two
' classes hold sets of Boolean flags that the procedure shapes nest as child objects. On send, a
' caller fills an instance and the serializer walks its properties. On receive, the serializer
' builds an instance through the implicit parameterless constructor and assigns each property in
' turn.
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
Partial Public Class ImportSoftwarePackageProperties
    
    ''' <summary>
    ''' Holds the path text as given. Because the property is marked IsNullable, a Nothing value is
    ''' written as an element with xsi:nil="true" rather than left out, so the receiver always finds
    ''' a regInfoPath element.
    ''' </summary>
    Private regInfoPathField As String
    
    ''' <summary>
    ''' The flag is stored independently of regInfoPathField. Assigning regInfoPath does not change
    ''' it, so a caller that wants the value to count must set both. A new instance starts with all
    ''' three flags False, whatever values are later assigned.
    ''' </summary>
    Private regInfoPathSuppliedField As Boolean
    
    ''' <summary>
    ''' Nothing and an empty string reach the wire differently. Nothing becomes a nil element, while
    ''' an empty string becomes an empty element with no nil marker, so the two stay distinguishable
    ''' after a round trip.
    ''' </summary>
    Private sourcePathField As String
    
    ''' <summary>
    ''' This flag is always serialized as its own true/false element. No companion member follows
    ''' the serializer's Specified naming pattern, so False is written out explicitly rather than
    ''' suppressing anything.
    ''' </summary>
    Private sourcePathSuppliedField As Boolean
    
    ''' <summary>
    ''' The identifier is kept as opaque text. Nothing here parses it, checks its format or looks it
    ''' up, so any string, including an empty one, passes straight through to the request.
    ''' </summary>
    Private basedOnSoftwarePackageIdField As String
    
    Private basedOnSoftwarePackageIdSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property regInfoPath() As String
        Get
            ' Returns the stored string itself. Strings are immutable, so a caller cannot alter
            ' this instance through the returned value.
            Return Me.regInfoPathField
        End Get
        Set
            ' Stores the value with no check, trimming or change notification. The matching
            ' Supplied flag keeps whatever it held before.
            Me.regInfoPathField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property regInfoPathSupplied() As Boolean
        Get
            Return Me.regInfoPathSuppliedField
        End Get
        Set
            ' Setting this to False does not clear regInfoPath. Both elements are still written,
            ' and reading the pair together is left to the receiver.
            Me.regInfoPathSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sourcePath() As String
        Get
            Return Me.sourcePathField
        End Get
        Set
            Me.sourcePathField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sourcePathSupplied() As Boolean
        Get
            Return Me.sourcePathSuppliedField
        End Get
        Set
            Me.sourcePathSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property basedOnSoftwarePackageId() As String
        Get
            ' The element name comes from the property name, because the XmlElementAttribute above
            ' sets only IsNullable. Renaming this property would rename the XML element and break
            ' the match with the other side.
            Return Me.basedOnSoftwarePackageIdField
        End Get
        Set
            Me.basedOnSoftwarePackageIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property basedOnSoftwarePackageIdSupplied() As Boolean
        Get
            Return Me.basedOnSoftwarePackageIdSuppliedField
        End Get
        Set
            ' Like the other two flags, this one can be True while basedOnSoftwarePackageId is
            ' Nothing. The request then carries a nil identifier together with a true Supplied
            ' element.
            Me.basedOnSoftwarePackageIdSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class SoftwarePackageProcedureDependencyProperties
    
    ''' <summary>
    ''' The dependency record carries no Supplied flags, so every property is always serialized.
    ''' String members marked IsNullable appear as nil elements when unset.
    ''' </summary>
    Private softwarePackageProcedureDependencyIdField As String
    
    Private softwarePackageProcedureIdField As String
    
    ''' <summary>
    ''' The misspelling in the name is also the XML element name. Correcting it here would change
    ''' the wire format unless an explicit ElementName were added to keep the old name.
    ''' </summary>
    Private dependantSoftwarePackageProcedureIdField As String
    
    Private softwarePackageNameField As String
    
    Private softwarePackageVersionField As String
    
    Private softwarePackageProcedureNameField As String
    
    ''' <summary>
    ''' Unlike the string members, this field's property has no IsNullable setting, so the
    ''' serializer applies its default handling for this member's type.
    ''' </summary>
    Private filedByField As SoftwarePackageProcedureFiledBy
    
    ''' <summary>
    ''' A 64-bit integer that defaults to 0. As a value type it is always written, so an unset order
    ''' number and an explicit 0 look the same on the wire. A freshly created record serializes
    ''' orderNumber as 0.
    ''' </summary>
    Private orderNumberField As Long
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageProcedureDependencyId() As String
        Get
            ' All the getters in this class return their field directly, so a value read right
            ' after deserialization is exactly what the serializer assigned.
            Return Me.softwarePackageProcedureDependencyIdField
        End Get
        Set
            Me.softwarePackageProcedureDependencyIdField = value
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
    Public Property dependantSoftwarePackageProcedureId() As String
        Get
            ' This property sits beside softwarePackageProcedureId as a second procedure
            ' identifier. Both are plain strings, and nothing checks whether they differ or
            ' whether either one exists.
            Return Me.dependantSoftwarePackageProcedureIdField
        End Get
        Set
            Me.dependantSoftwarePackageProcedureIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageName() As String
        Get
            ' The package name and version are stored as separate strings with no parsing. A
            ' version such as text with letters or extra dots passes through unchanged.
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
    Public Property filedBy() As SoftwarePackageProcedureFiledBy
        Get
            ' The filedBy property is exposed without the IsNullable attribute that the string
            ' properties carry, so its wire form follows the serializer's rules for its own type.
            Return Me.filedByField
        End Get
        Set
            Me.filedByField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property orderNumber() As Long
        Get
            ' Returns the stored Long unchanged. Values up to the full 64-bit range pass through,
            ' and the serializer writes them as xs:long text.
            Return Me.orderNumberField
        End Get
        Set
            Me.orderNumberField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class SoftwarePackageProcedureDependencyPropertiesRequired
    
    ''' <summary>
    ''' Each field here matches one property of the dependency record by name plus the Required
    ''' suffix, eight in all. They are Booleans that default to False, so a new instance marks every
    ''' field as not required.
    ''' </summary>
    Private softwarePackageProcedureDependencyIdRequiredField As Boolean
    
    Private softwarePackageProcedureIdRequiredField As Boolean
    
    Private dependantSoftwarePackageProcedureIdRequiredField As Boolean
    
    Private softwarePackageNameRequiredField As Boolean
    
    Private softwarePackageVersionRequiredField As Boolean
    
    Private softwarePackageProcedureNameRequiredField As Boolean
    
    ''' <summary>
    ''' This flag and the others are independent. Any combination, including all True or all False,
    ''' is stored and serialized without checks.
    ''' </summary>
    Private filedByRequiredField As Boolean
    
    Private orderNumberRequiredField As Boolean
    
    '''<remarks/>
    Public Property softwarePackageProcedureDependencyIdRequired() As Boolean
        Get
            ' Every getter and setter in this class passes a Boolean through unchanged. Each value
            ' is serialized as its own true/false element, so all eight elements always appear.
            Return Me.softwarePackageProcedureDependencyIdRequiredField
        End Get
        Set
            Me.softwarePackageProcedureDependencyIdRequiredField = value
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
    Public Property dependantSoftwarePackageProcedureIdRequired() As Boolean
        Get
            Return Me.dependantSoftwarePackageProcedureIdRequiredField
        End Get
        Set
            Me.dependantSoftwarePackageProcedureIdRequiredField = value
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
    Public Property softwarePackageProcedureNameRequired() As Boolean
        Get
            Return Me.softwarePackageProcedureNameRequiredField
        End Get
        Set
            Me.softwarePackageProcedureNameRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property filedByRequired() As Boolean
        Get
            Return Me.filedByRequiredField
        End Get
        Set
            Me.filedByRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property orderNumberRequired() As Boolean
        Get
            Return Me.orderNumberRequiredField
        End Get
        Set
            ' Because the Boolean is a value type, a missing element on deserialization leaves
            ' this flag at False, the same as an explicit false.
            Me.orderNumberRequiredField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class CreateSoftwarePackageProcedureDependencyProperties
    
    ''' <summary>
    ''' Creating a dependency needs just two identifiers, each paired with its own Supplied flag.
    ''' Leaving an identifier Nothing still sends a nil element, and its flag is sent too.
    ''' </summary>
    Private softwarePackageProcedureIdField As String
    
    Private softwarePackageProcedureIdSuppliedField As Boolean
    
    Private dependantSoftwarePackageProcedureIdField As String
    
    ''' <summary>
    ''' This flag defaults to False, like the others in this class. Both flags must be set by the
    ''' caller alongside the identifiers, because the setters here never touch one another.
    ''' </summary>
    Private dependantSoftwarePackageProcedureIdSuppliedField As Boolean
    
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
    Public Property softwarePackageProcedureIdSupplied() As Boolean
        Get
            Return Me.softwarePackageProcedureIdSuppliedField
        End Get
        Set
            Me.softwarePackageProcedureIdSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property dependantSoftwarePackageProcedureId() As String
        Get
            ' The same dependant identifier name and spelling as in the dependency record, so
            ' values can be copied between the two shapes property by property.
            Return Me.dependantSoftwarePackageProcedureIdField
        End Get
        Set
            Me.dependantSoftwarePackageProcedureIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property dependantSoftwarePackageProcedureIdSupplied() As Boolean
        Get
            Return Me.dependantSoftwarePackageProcedureIdSuppliedField
        End Get
        Set
            ' The setter stores the flag alone. Clearing it does not reset
            ' dependantSoftwarePackageProcedureId, which is still serialized.
            Me.dependantSoftwarePackageProcedureIdSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class SetSoftwarePackageProcedureProperties
    
    ''' <summary>
    ''' The update shape holds seventeen value fields, each followed by its own Supplied flag, so a
    ''' caller can mark which values the request should apply. The pairing exists only in the names;
    ''' no code links a value to its flag.
    ''' </summary>
    Private softwarePackageProcedureIdField As String
    
    Private softwarePackageProcedureIdSuppliedField As Boolean
    
    Private softwarePackageProcedureNameField As String
    
    Private softwarePackageProcedureNameSuppliedField As Boolean
    
    ''' <summary>
    ''' Paired with softwarePackageProcedureTaskSuppliedField below. Its initial value is the
    ''' default for its type, so leaving it unassigned still serializes that default.
    ''' </summary>
    Private softwarePackageProcedureTaskField As SoftwarePackageProcedureTask
    
    Private softwarePackageProcedureTaskSuppliedField As Boolean
    
    Private softwarePackageProcedureTypeField As SoftwarePackageProcedureType
    
    Private softwarePackageProcedureTypeSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    ''' <summary>
    ''' Here both the value and its flag are Booleans. Value False with flag True sends an explicit
    ''' false meant to be applied. Both False serializes as false and false, and the value element
    ''' is still present.
    ''' </summary>
    Private userSelectableField As Boolean
    
    Private userSelectableSuppliedField As Boolean
    
    Private externalProcedureField As Boolean
    
    Private externalProcedureSuppliedField As Boolean
    
    ''' <summary>
    ''' Same 64-bit operating system type as in the procedure record. It defaults to 0 and is always
    ''' written, so only the paired flag separates an intended 0 from an untouched one.
    ''' </summary>
    Private operatingSystemTypeField As Long
    
    Private operatingSystemTypeSuppliedField As Boolean
    
    Private subPathField As String
    
    Private subPathSuppliedField As Boolean
    
    ''' <summary>
    ''' Paired with procToRunSuppliedField. Like every string here, Nothing becomes a nil element,
    ''' whether or not the flag is set.
    ''' </summary>
    Private procToRunField As String
    
    Private procToRunSuppliedField As Boolean
    
    Private parametersField As String
    
    Private parametersSuppliedField As Boolean
    
    Private softwarePackageVolumeIdField As String
    
    Private softwarePackageVolumeIdSuppliedField As Boolean
    
    ''' <summary>
    ''' Starts as Nothing. The property has no IsNullable setting, so while it stays Nothing the
    ''' serializer leaves out the operationMask element entirely, but operationMaskSupplied is still
    ''' written.
    ''' </summary>
    Private operationMaskField As SoftwarePackageProcedureOperationMask
    
    Private operationMaskSuppliedField As Boolean
    
    ''' <summary>
    ''' The before-reboot and after-reboot masks share one class but are separate fields. If one
    ''' instance is assigned to both, the serializer writes it twice, and deserializing yields two
    ''' distinct objects.
    ''' </summary>
    Private bootBeforeMaskField As SoftwarePackageProcedureBootMask
    
    Private bootBeforeMaskSuppliedField As Boolean
    
    Private bootAfterMaskField As SoftwarePackageProcedureBootMask
    
    Private bootAfterMaskSuppliedField As Boolean
    
    ''' <summary>
    ''' The misspelled name is also the element name on the wire, so it must stay as is for the
    ''' other side to match it.
    ''' </summary>
    Private dependancyQueryIdField As String
    
    Private dependancyQueryIdSuppliedField As Boolean
    
    ''' <summary>
    ''' A nested value whose property lacks IsNullable, so it follows the serializer's default rules
    ''' for its type. It is paired with managementTypeMaskSuppliedField.
    ''' </summary>
    Private managementTypeMaskField As SoftwarePackageProcedureManagementTypeMask
    
    Private managementTypeMaskSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageProcedureId() As String
        Get
            ' Reads back exactly what was assigned. No getter in this class substitutes a default
            ' when the Supplied flag is False.
            Return Me.softwarePackageProcedureIdField
        End Get
        Set
            Me.softwarePackageProcedureIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePackageProcedureIdSupplied() As Boolean
        Get
            Return Me.softwarePackageProcedureIdSuppliedField
        End Get
        Set
            Me.softwarePackageProcedureIdSuppliedField = value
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
    Public Property softwarePackageProcedureNameSupplied() As Boolean
        Get
            Return Me.softwarePackageProcedureNameSuppliedField
        End Get
        Set
            Me.softwarePackageProcedureNameSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePackageProcedureTask() As SoftwarePackageProcedureTask
        Get
            Return Me.softwarePackageProcedureTaskField
        End Get
        Set
            Me.softwarePackageProcedureTaskField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePackageProcedureTaskSupplied() As Boolean
        Get
            Return Me.softwarePackageProcedureTaskSuppliedField
        End Get
        Set
            Me.softwarePackageProcedureTaskSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePackageProcedureType() As SoftwarePackageProcedureType
        Get
            Return Me.softwarePackageProcedureTypeField
        End Get
        Set
            Me.softwarePackageProcedureTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePackageProcedureTypeSupplied() As Boolean
        Get
            Return Me.softwarePackageProcedureTypeSuppliedField
        End Get
        Set
            Me.softwarePackageProcedureTypeSuppliedField = value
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
    Public Property commentSupplied() As Boolean
        Get
            Return Me.commentSuppliedField
        End Get
        Set
            Me.commentSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property userSelectable() As Boolean
        Get
            Return Me.userSelectableField
        End Get
        Set
            Me.userSelectableField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property userSelectableSupplied() As Boolean
        Get
            Return Me.userSelectableSuppliedField
        End Get
        Set
            Me.userSelectableSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property externalProcedure() As Boolean
        Get
            Return Me.externalProcedureField
        End Get
        Set
            Me.externalProcedureField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property externalProcedureSupplied() As Boolean
        Get
            Return Me.externalProcedureSuppliedField
        End Get
        Set
            Me.externalProcedureSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property operatingSystemType() As Long
        Get
            Return Me.operatingSystemTypeField
        End Get
        Set
            Me.operatingSystemTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property operatingSystemTypeSupplied() As Boolean
        Get
            Return Me.operatingSystemTypeSuppliedField
        End Get
        Set
            Me.operatingSystemTypeSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property subPath() As String
        Get
            Return Me.subPathField
        End Get
        Set
            Me.subPathField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property subPathSupplied() As Boolean
        Get
            Return Me.subPathSuppliedField
        End Get
        Set
            Me.subPathSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property procToRun() As String
        Get
            Return Me.procToRunField
        End Get
        Set
            Me.procToRunField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property procToRunSupplied() As Boolean
        Get
            Return Me.procToRunSuppliedField
        End Get
        Set
            Me.procToRunSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property parameters() As String
        Get
            Return Me.parametersField
        End Get
        Set
            Me.parametersField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property parametersSupplied() As Boolean
        Get
            Return Me.parametersSuppliedField
        End Get
        Set
            Me.parametersSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageVolumeId() As String
        Get
            Return Me.softwarePackageVolumeIdField
        End Get
        Set
            Me.softwarePackageVolumeIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePackageVolumeIdSupplied() As Boolean
        Get
            Return Me.softwarePackageVolumeIdSuppliedField
        End Get
        Set
            Me.softwarePackageVolumeIdSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property operationMask() As SoftwarePackageProcedureOperationMask
        Get
            Return Me.operationMaskField
        End Get
        Set
            ' Stores the reference rather than a copy. Flags changed later on the same mask object
            ' are what gets serialized, because the serializer reads the object at write time.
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
    Public Property bootBeforeMask() As SoftwarePackageProcedureBootMask
        Get
            Return Me.bootBeforeMaskField
        End Get
        Set
            ' Same reference semantics as operationMask. Reusing one boot mask object for several
            ' requests means a change to it shows up in all of them.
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
    Public Property bootAfterMask() As SoftwarePackageProcedureBootMask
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property dependancyQueryId() As String
        Get
            Return Me.dependancyQueryIdField
        End Get
        Set
            Me.dependancyQueryIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property dependancyQueryIdSupplied() As Boolean
        Get
            Return Me.dependancyQueryIdSuppliedField
        End Get
        Set
            Me.dependancyQueryIdSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property managementTypeMask() As SoftwarePackageProcedureManagementTypeMask
        Get
            Return Me.managementTypeMaskField
        End Get
        Set
            Me.managementTypeMaskField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property managementTypeMaskSupplied() As Boolean
        Get
            Return Me.managementTypeMaskSuppliedField
        End Get
        Set
            ' This is the last of the seventeen flags. Serializing a new instance without touching
            ' any flag therefore writes seventeen false Supplied elements next to the default
            ' values.
            Me.managementTypeMaskSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class SoftwarePackageProcedureOperationMask
    
    ''' <summary>
    ''' Despite the class name, the flags are fourteen separate Boolean fields, not bits packed into
    ''' an integer. Each is serialized as its own element, and a new instance has every flag False.
    ''' </summary>
    Private offlineField As Boolean
    
    Private promptField As Boolean
    
    Private calendarControlField As Boolean
    
    Private shieldField As Boolean
    
    Private lockField As Boolean
    
    ''' <summary>
    ''' Each flag is independent of the others. Combinations such as prompt and noPromptCancel both
    ''' True are stored and sent without any check.
    ''' </summary>
    Private noPromptCancelField As Boolean
    
    Private backgroundField As Boolean
    
    Private rerunField As Boolean
    
    Private permActAreaField As Boolean
    
    Private execPromptTimeoutField As Boolean
    
    Private resolveQueryGroupsField As Boolean
    
    Private autoDeliverItemField As Boolean
    
    Private defaultItemProcField As Boolean
    
    Private renewFailedOnlyField As Boolean
    
    '''<remarks/>
    Public Property offline() As Boolean
        Get
            ' Every property here is a direct Boolean pass-through. A flag element missing from
            ' incoming XML leaves that property at False.
            Return Me.offlineField
        End Get
        Set
            Me.offlineField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property prompt() As Boolean
        Get
            Return Me.promptField
        End Get
        Set
            Me.promptField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property calendarControl() As Boolean
        Get
            Return Me.calendarControlField
        End Get
        Set
            Me.calendarControlField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property shield() As Boolean
        Get
            Return Me.shieldField
        End Get
        Set
            Me.shieldField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property lock() As Boolean
        Get
            Return Me.lockField
        End Get
        Set
            Me.lockField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property noPromptCancel() As Boolean
        Get
            Return Me.noPromptCancelField
        End Get
        Set
            Me.noPromptCancelField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property background() As Boolean
        Get
            Return Me.backgroundField
        End Get
        Set
            Me.backgroundField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property rerun() As Boolean
        Get
            Return Me.rerunField
        End Get
        Set
            Me.rerunField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property permActArea() As Boolean
        Get
            Return Me.permActAreaField
        End Get
        Set
            Me.permActAreaField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property execPromptTimeout() As Boolean
        Get
            Return Me.execPromptTimeoutField
        End Get
        Set
            Me.execPromptTimeoutField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property resolveQueryGroups() As Boolean
        Get
            Return Me.resolveQueryGroupsField
        End Get
        Set
            Me.resolveQueryGroupsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property autoDeliverItem() As Boolean
        Get
            Return Me.autoDeliverItemField
        End Get
        Set
            Me.autoDeliverItemField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property defaultItemProc() As Boolean
        Get
            Return Me.defaultItemProcField
        End Get
        Set
            Me.defaultItemProcField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property renewFailedOnly() As Boolean
        Get
            ' Because every flag in this class is always written, the serialized form always holds
            ' all fourteen elements in the order of the properties.
            Return Me.renewFailedOnlyField
        End Get
        Set
            Me.renewFailedOnlyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class SoftwarePackageProcedureBootMask
    
    ''' <summary>
    ''' Five independent Boolean flags that all default to False. Nothing stops contradictory
    ''' settings, such as noReboot and reboot both True, from being stored and serialized.
    ''' </summary>
    Private noRebootField As Boolean
    
    Private rebootField As Boolean
    
    Private logoffField As Boolean
    
    Private rebootAfterLastField As Boolean
    
    Private logoffAfterLastField As Boolean
    
    '''<remarks/>
    Public Property noReboot() As Boolean
        Get
            ' As with the operation mask, each getter returns its field unchanged, and every flag
            ' is written out even when False.
            Return Me.noRebootField
        End Get
        Set
            Me.noRebootField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property reboot() As Boolean
        Get
            Return Me.rebootField
        End Get
        Set
            Me.rebootField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property logoff() As Boolean
        Get
            Return Me.logoffField
        End Get
        Set
            Me.logoffField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property rebootAfterLast() As Boolean
        Get
            Return Me.rebootAfterLastField
        End Get
        Set
            Me.rebootAfterLastField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property logoffAfterLast() As Boolean
        Get
            Return Me.logoffAfterLastField
        End Get
        Set
            ' The last flag in the set. The same class is used for both the before and after boot
            ' masks of the procedure shapes.
            Me.logoffAfterLastField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class SoftwarePackageProcedureProperties
    
    ''' <summary>
    ''' The procedure record repeats the updatable fields of the update shape but without Supplied
    ''' flags. It adds fields the update shape lacks, such as who filed and activated the procedure,
    ''' when, and the owning package's id, name, version, type and volume name.
    ''' </summary>
    Private softwarePackageProcedureIdField As String
    
    Private softwarePackageProcedureNameField As String
    
    Private softwarePackageProcedureTaskField As SoftwarePackageProcedureTask
    
    Private softwarePackageProcedureTypeField As SoftwarePackageProcedureType
    
    Private commentField As String
    
    Private userSelectableField As Boolean
    
    Private externalProcedureField As Boolean
    
    ''' <summary>
    ''' filedBy and activatedBy share one type. Assigning one to the other copies a value or a
    ''' reference, depending on what kind of type that is.
    ''' </summary>
    Private filedByField As SoftwarePackageProcedureFiledBy
    
    Private operatingSystemTypeField As Long
    
    Private subPathField As String
    
    Private procToRunField As String
    
    Private parametersField As String
    
    Private procedureRelationField As SoftwarePackageProcedureRelation
    
    Private activatedByField As SoftwarePackageProcedureFiledBy
    
    ''' <summary>
    ''' A Date value type that defaults to Date.MinValue. It is always serialized, so an unset
    ''' activation time appears on the wire as that minimum value, not as a missing element.
    ''' </summary>
    Private activatedDateTimeField As Date
    
    Private softwarePackageIdField As String
    
    Private softwarePackageNameField As String
    
    Private softwarePackageVersionField As String
    
    Private softwarePackageTypeField As SoftwarePackageType
    
    Private softwarePackageVolumeIdField As String
    
    Private softwarePackageVolumeNameField As String
    
    ''' <summary>
    ''' The same mask class as in the update shape, so a mask read from a record can be assigned
    ''' directly to the update shape's operationMask. The two would then share one object.
    ''' </summary>
    Private operationMaskField As SoftwarePackageProcedureOperationMask
    
    Private bootBeforeMaskField As SoftwarePackageProcedureBootMask
    
    Private bootAfterMaskField As SoftwarePackageProcedureBootMask
    
    Private dependancyQueryIdField As String
    
    Private managementTypeMaskField As SoftwarePackageProcedureManagementTypeMask
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageProcedureId() As String
        Get
            ' Returns the identifier as stored. It has the same name and XML element name as in
            ' the update and dependency shapes, so values can be copied across shapes by matching
            ' property names.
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
    Public Property softwarePackageProcedureTask() As SoftwarePackageProcedureTask
        Get
            Return Me.softwarePackageProcedureTaskField
        End Get
        Set
            Me.softwarePackageProcedureTaskField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePackageProcedureType() As SoftwarePackageProcedureType
        Get
            Return Me.softwarePackageProcedureTypeField
        End Get
        Set
            Me.softwarePackageProcedureTypeField = value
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
    Public Property userSelectable() As Boolean
        Get
            Return Me.userSelectableField
        End Get
        Set
            Me.userSelectableField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property externalProcedure() As Boolean
        Get
            Return Me.externalProcedureField
        End Get
        Set
            Me.externalProcedureField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property filedBy() As SoftwarePackageProcedureFiledBy
        Get
            Return Me.filedByField
        End Get
        Set
            Me.filedByField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property operatingSystemType() As Long
        Get
            Return Me.operatingSystemTypeField
        End Get
        Set
            Me.operatingSystemTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property subPath() As String
        Get
            Return Me.subPathField
        End Get
        Set
            Me.subPathField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property procToRun() As String
        Get
            Return Me.procToRunField
        End Get
        Set
            Me.procToRunField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property parameters() As String
        Get
            Return Me.parametersField
        End Get
        Set
            Me.parametersField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property procedureRelation() As SoftwarePackageProcedureRelation
        Get
            ' Serialized without the IsNullable marking used on the string members, so its wire
            ' form follows the serializer's defaults for its type.
            Return Me.procedureRelationField
        End Get
        Set
            Me.procedureRelationField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property activatedBy() As SoftwarePackageProcedureFiledBy
        Get
            Return Me.activatedByField
        End Get
        Set
            Me.activatedByField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property activatedDateTime() As Date
        Get
            ' Returns the stored Date with no time zone conversion here; any conversion happens in
            ' the serializer or the caller.
            Return Me.activatedDateTimeField
        End Get
        Set
            Me.activatedDateTimeField = value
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
    Public Property softwarePackageType() As SoftwarePackageType
        Get
            Return Me.softwarePackageTypeField
        End Get
        Set
            Me.softwarePackageTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageVolumeId() As String
        Get
            Return Me.softwarePackageVolumeIdField
        End Get
        Set
            Me.softwarePackageVolumeIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageVolumeName() As String
        Get
            Return Me.softwarePackageVolumeNameField
        End Get
        Set
            Me.softwarePackageVolumeNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property operationMask() As SoftwarePackageProcedureOperationMask
        Get
            ' Returns the live mask object, not a copy. Changing its flags through the returned
            ' reference changes this record as well.
            Return Me.operationMaskField
        End Get
        Set
            Me.operationMaskField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property bootBeforeMask() As SoftwarePackageProcedureBootMask
        Get
            Return Me.bootBeforeMaskField
        End Get
        Set
            Me.bootBeforeMaskField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property bootAfterMask() As SoftwarePackageProcedureBootMask
        Get
            Return Me.bootAfterMaskField
        End Get
        Set
            Me.bootAfterMaskField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property dependancyQueryId() As String
        Get
            Return Me.dependancyQueryIdField
        End Get
        Set
            Me.dependancyQueryIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property managementTypeMask() As SoftwarePackageProcedureManagementTypeMask
        Get
            Return Me.managementTypeMaskField
        End Get
        Set
            ' Stores the assigned value as is. Like every setter in this file, it performs no
            ' validation, so all checks are left to the caller or the service.
            Me.managementTypeMaskField = value
        End Set
    End Property
End Class
