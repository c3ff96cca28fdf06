' Defines plain data holders that XmlSerializer maps to and from XML elements in one shared
' namespace, carrying security-area settings, query definitions, installed-component flags and
' software-distribution status. Each class keeps one private backing field per public property,
' and every getter and setter only reads or writes that field, with no validation, events or
' cross-property logic, so no call order is needed and no state is shared between instances.
' Nesting links some classes: the two configuration classes hold arrays of SecurityArea or
' SecurityAreaByName, and DistributionContainerOrderProperties holds a
' SoftwareJobContainerProperties. Several classes pair a value with a ...Supplied member, and the
' ...Required classes hold one Boolean per property of a matching properties class; callers must
' set every one of these themselves.
Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' Every class in the file carries this same attribute set. Serializable lets runtime formatters
''' copy the private fields. DebuggerStepThrough makes the debugger step over these accessors.
''' DesignerCategory "code" keeps the class opening as code rather than in a designer. XmlType
''' places the type's elements in the shared namespace, so XML read or written for it must be
''' qualified with that namespace or the serializer will not match the elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SecurityObjectsSecurityAreaProperties
    
    ''' <summary>
    ''' Holds the UUID as plain text. No format check happens anywhere in this class, so any string,
    ''' including an empty one, is stored and sent unchanged.
    ''' </summary>
    Private securityObjectUUIDField As String
    
    ''' <summary>
    ''' Backing array for securityAreaLinked. It stays Nothing until assigned, and the property
    ''' hands out this same array reference rather than a copy.
    ''' </summary>
    Private securityAreaLinkedField() As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityObjectUUID() As String
        Get
            Return Me.securityObjectUUIDField
        End Get
        Set
            ' Because the element is marked IsNullable, assigning Nothing here makes XmlSerializer
            ' write securityObjectUUID with xsi:nil="true" instead of leaving the element out.
            Me.securityObjectUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("stringElements")>  _
    Public Property securityAreaLinked() As String()
        Get
            ' The array is written inside a securityAreaLinked wrapper element, with each string
            ' in its own stringElements element. For example, {"a", "b"} gives one wrapper holding
            ' two stringElements children. A zero-length array gives an empty wrapper, and Nothing
            ' gives a wrapper marked nil.
            Return Me.securityAreaLinkedField
        End Get
        Set
            ' Stores the caller's array reference as is, so later edits to that array's elements
            ' by the caller still show up when this object is serialized.
            Me.securityAreaLinkedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SecurityAreaByName
    
    ''' <summary>
    ''' Identifies the area by name. SecurityArea has the same shape but identifies the area by
    ''' UUID, so pick the class that matches the key the caller has.
    ''' </summary>
    Private securityAreaNameField As String
    
    ''' <summary>
    ''' Boolean defaults to False and has no nil form here, so a new instance always sends false for
    ''' securityAreaEnabled unless the caller sets it.
    ''' </summary>
    Private securityAreaEnabledField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityAreaName() As String
        Get
            Return Me.securityAreaNameField
        End Get
        Set
            ' Nothing is serialized as a nil securityAreaName element rather than being left out,
            ' because the property is marked IsNullable.
            Me.securityAreaNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityAreaEnabled() As Boolean
        Get
            Return Me.securityAreaEnabledField
        End Get
        Set
            ' Stored as given. Nothing here ties this flag to securityAreaName, so an unnamed area
            ' can still carry true.
            Me.securityAreaEnabledField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SecurityAreaConfigurationByName
    
    ''' <summary>
    ''' Always written, because Boolean has no nil form. An instance built without setting it
    ''' reports False.
    ''' </summary>
    Private securityAreaSupportField As Boolean
    
    ''' <summary>
    ''' Array of SecurityAreaByName entries. Each entry is wrapped in a securityAreaArray element
    ''' inside the securityAreas wrapper.
    ''' </summary>
    Private securityAreasField() As SecurityAreaByName
    
    '''<remarks/>
    Public Property securityAreaSupport() As Boolean
        Get
            Return Me.securityAreaSupportField
        End Get
        Set
            Me.securityAreaSupportField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("securityAreaArray", IsNullable:=false)>  _
    Public Property securityAreas() As SecurityAreaByName()
        Get
            ' Returns the stored reference itself, not a copy, so changes made through it alter
            ' this object's serialized output.
            Return Me.securityAreasField
        End Get
        Set
            ' Item IsNullable is false, so Nothing entries in the assigned array are not written.
            ' For example, {x, Nothing, y} produces two securityAreaArray children. A whole array
            ' of Nothing produces a nil wrapper, and a zero-length array produces an empty one.
            Me.securityAreasField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SecurityArea
    
    ''' <summary>
    ''' UUID key for the area, stored as text with no format check. A Nothing value is sent as a nil
    ''' securityAreaUUID element.
    ''' </summary>
    Private securityAreaUUIDField As String
    
    ''' <summary>
    ''' Defaults to False and is always written, so leaving it unset sends the area as not enabled.
    ''' </summary>
    Private securityAreaEnabledField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityAreaUUID() As String
        Get
            Return Me.securityAreaUUIDField
        End Get
        Set
            Me.securityAreaUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityAreaEnabled() As Boolean
        Get
            ' Plain read of the backing field. There is no other source for this value.
            Return Me.securityAreaEnabledField
        End Get
        Set
            Me.securityAreaEnabledField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SecurityAreaConfiguration
    
    ''' <summary>
    ''' Same layout as SecurityAreaConfigurationByName. The wrapper and item element names are the
    ''' same too, so the XML differs only in the child elements of each item: securityAreaUUID here
    ''' and securityAreaName there.
    ''' </summary>
    Private securityAreaSupportField As Boolean
    
    ''' <summary>
    ''' Holds SecurityArea entries keyed by UUID. It is Nothing until assigned, and Nothing is
    ''' serialized as a nil securityAreas wrapper.
    ''' </summary>
    Private securityAreasField() As SecurityArea
    
    '''<remarks/>
    Public Property securityAreaSupport() As Boolean
        Get
            Return Me.securityAreaSupportField
        End Get
        Set
            Me.securityAreaSupportField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("securityAreaArray", IsNullable:=false)>  _
    Public Property securityAreas() As SecurityArea()
        Get
            ' Hands out the stored array itself, so changing its elements through this reference
            ' changes what this object serializes.
            Return Me.securityAreasField
        End Get
        Set
            ' Nothing entries in the assigned array are skipped when writing, because the
            ' securityAreaArray items are declared non-nullable.
            Me.securityAreasField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SetSecurityAreaProperties
    
    ''' <summary>
    ''' New name for the area. It is paired with securityAreaNameSupplied, and nothing in this class
    ''' links the two.
    ''' </summary>
    Private securityAreaNameField As String
    
    ''' <summary>
    ''' Setting securityAreaName does not set this flag, and clearing the name does not clear it.
    ''' The caller must set the flag explicitly. Both elements are written whatever their values.
    ''' </summary>
    Private securityAreaNameSuppliedField As Boolean
    
    Private securityAreaDescriptionField As String
    
    ''' <summary>
    ''' Same pairing rule as the name flag: this flag defaults to False and is set only by its own
    ''' setter.
    ''' </summary>
    Private securityAreaDescriptionSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityAreaName() As String
        Get
            Return Me.securityAreaNameField
        End Get
        Set
            ' Any string, including Nothing, is stored. For example, to send only a new
            ' description, leave this Nothing with securityAreaNameSupplied False; the name
            ' element is still written, but marked nil.
            Me.securityAreaNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityAreaNameSupplied() As Boolean
        Get
            Return Me.securityAreaNameSuppliedField
        End Get
        Set
            ' Independent of securityAreaName. Setting it to True while the name is Nothing sends
            ' a nil name together with a true flag.
            Me.securityAreaNameSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityAreaDescription() As String
        Get
            Return Me.securityAreaDescriptionField
        End Get
        Set
            ' Stored unchanged. Nothing is sent as a nil securityAreaDescription element, because
            ' the property is marked IsNullable.
            Me.securityAreaDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityAreaDescriptionSupplied() As Boolean
        Get
            Return Me.securityAreaDescriptionSuppliedField
        End Get
        Set
            ' Only this setter changes the description flag, so copying values between instances
            ' requires copying each flag as well.
            Me.securityAreaDescriptionSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SecurityAreaProperties
    
    ''' <summary>
    ''' Full description of one area. Each string member is nullable and is written as a nil element
    ''' when Nothing.
    ''' </summary>
    Private securityAreaUUIDField As String
    
    Private securityAreaOwnerField As String
    
    ''' <summary>
    ''' Long maps to a 64-bit integer element. It defaults to 0 and is always written, so an unset
    ''' ID goes out as 0 rather than being left out.
    ''' </summary>
    Private securityAreaIDField As Long
    
    Private securityAreaNameField As String
    
    Private securityAreaDescriptionField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityAreaUUID() As String
        Get
            Return Me.securityAreaUUIDField
        End Get
        Set
            Me.securityAreaUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityAreaOwner() As String
        Get
            ' Owner as text, returned as stored. A Nothing owner is serialized as a nil
            ' securityAreaOwner element.
            Return Me.securityAreaOwnerField
        End Get
        Set
            Me.securityAreaOwnerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityAreaID() As Long
        Get
            Return Me.securityAreaIDField
        End Get
        Set
            ' The setter stores any Long unchecked, including zero and negative values.
            Me.securityAreaIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityAreaName() As String
        Get
            Return Me.securityAreaNameField
        End Get
        Set
            ' Name as text. Nothing here keeps it consistent with the UUID or the ID.
            Me.securityAreaNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityAreaDescription() As String
        Get
            Return Me.securityAreaDescriptionField
        End Get
        Set
            ' Description is stored verbatim, with no trimming or length limit applied.
            Me.securityAreaDescriptionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SecurityAreaPropertiesRequired
    
    ''' <summary>
    ''' One Boolean per SecurityAreaProperties member, named after that member with Required
    ''' appended. There are five flags for five properties, all defaulting to False.
    ''' </summary>
    Private securityAreaUUIDRequiredField As Boolean
    
    ''' <summary>
    ''' Like each flag in this class, it is written even when False, so the receiver always gets all
    ''' five values.
    ''' </summary>
    Private securityAreaOwnerRequiredField As Boolean
    
    Private securityAreaIDRequiredField As Boolean
    
    Private securityAreaNameRequiredField As Boolean
    
    ''' <summary>
    ''' Last of the five flags. Adding a property to SecurityAreaProperties does not add a matching
    ''' flag here; that has to be done by hand.
    ''' </summary>
    Private securityAreaDescriptionRequiredField As Boolean
    
    '''<remarks/>
    Public Property securityAreaUUIDRequired() As Boolean
        Get
            Return Me.securityAreaUUIDRequiredField
        End Get
        Set
            ' Each setter touches only its own field, so setting one flag never changes the
            ' others.
            Me.securityAreaUUIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityAreaOwnerRequired() As Boolean
        Get
            Return Me.securityAreaOwnerRequiredField
        End Get
        Set
            Me.securityAreaOwnerRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityAreaIDRequired() As Boolean
        Get
            Return Me.securityAreaIDRequiredField
        End Get
        Set
            Me.securityAreaIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityAreaNameRequired() As Boolean
        Get
            Return Me.securityAreaNameRequiredField
        End Get
        Set
            Me.securityAreaNameRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityAreaDescriptionRequired() As Boolean
        Get
            Return Me.securityAreaDescriptionRequiredField
        End Get
        Set
            Me.securityAreaDescriptionRequiredField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CreateSecurityAreaProperties
    
    ''' <summary>
    ''' Name for a new area. Unlike SetSecurityAreaProperties, it has no companion flag.
    ''' </summary>
    Private securityAreaNameField As String
    
    Private securityAreaDescriptionField As String
    
    ''' <summary>
    ''' Only the description has a companion flag. The XML element name comes from the property name
    ''' exactly as spelled, securtiyAreaDescriptionSupplied, so renaming the property would change
    ''' the element that is written and read.
    ''' </summary>
    Private securtiyAreaDescriptionSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityAreaName() As String
        Get
            Return Me.securityAreaNameField
        End Get
        Set
            ' Nothing is written as a nil securityAreaName element, because the property is marked
            ' IsNullable.
            Me.securityAreaNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityAreaDescription() As String
        Get
            Return Me.securityAreaDescriptionField
        End Get
        Set
            ' The stored text is independent of the flag below. A description can be set while the
            ' flag stays False.
            Me.securityAreaDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securtiyAreaDescriptionSupplied() As Boolean
        Get
            Return Me.securtiyAreaDescriptionSuppliedField
        End Get
        Set
            ' Only this setter changes the flag. It defaults to False on a new instance.
            Me.securtiyAreaDescriptionSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CreateQueryProperties2
    
    ''' <summary>
    ''' Query name, paired with queryNameSupplied. Like every pair in this class, the value and the
    ''' flag are set separately by the caller.
    ''' </summary>
    Private queryNameField As String
    
    Private queryNameSuppliedField As Boolean
    
    ''' <summary>
    ''' Table name, stored as given with no check against any list of tables.
    ''' </summary>
    Private queryTableField As String
    
    Private queryTableSuppliedField As Boolean
    
    ''' <summary>
    ''' Holds the query's type under the element name queryType. It carries no IsNullable attribute,
    ''' unlike the string members.
    ''' </summary>
    Private queryTypeField As QueryType
    
    Private queryTypeSuppliedField As Boolean
    
    ''' <summary>
    ''' The property is named queryTableLabelField, so its backing field takes the name
    ''' queryTableLabelFieldField. The element on the wire is queryTableLabelField.
    ''' </summary>
    Private queryTableLabelFieldField As String
    
    Private queryTableLabelFieldSuppliedField As Boolean
    
    ''' <summary>
    ''' Primary key label as text, paired with queryTableLabelPrimaryKeySupplied.
    ''' </summary>
    Private queryTableLabelPrimaryKeyField As String
    
    Private queryTableLabelPrimaryKeySuppliedField As Boolean
    
    ''' <summary>
    ''' Secondary key label, paired with queryTableLabelSecondaryKeySupplied. Both members are
    ''' written whatever their values.
    ''' </summary>
    Private queryTableLabelSecondaryKeyField As String
    
    Private queryTableLabelSecondaryKeySuppliedField As Boolean
    
    ''' <summary>
    ''' Array of QueryFragment2 entries. The pairing flag is named queryFragmentsSupplied, without
    ''' the 2, so search by both spellings when tracing uses.
    ''' </summary>
    Private queryFragments2Field() As QueryFragment2
    
    ''' <summary>
    ''' Defaults to False. Assigning queryFragments2 leaves this flag unchanged.
    ''' </summary>
    Private queryFragmentsSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property queryName() As String
        Get
            Return Me.queryNameField
        End Get
        Set
            ' Stores the value only; queryNameSupplied keeps whatever it held before.
            Me.queryNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryNameSupplied() As Boolean
        Get
            Return Me.queryNameSuppliedField
        End Get
        Set
            ' For example, to send a name, set queryName = "q1" and queryNameSupplied = True;
            ' setting only one of the two leaves the other at its default.
            Me.queryNameSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property queryTable() As String
        Get
            Return Me.queryTableField
        End Get
        Set
            ' Nothing is sent as a nil queryTable element, because the property is marked
            ' IsNullable.
            Me.queryTableField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryTableSupplied() As Boolean
        Get
            Return Me.queryTableSuppliedField
        End Get
        Set
            Me.queryTableSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryType() As QueryType
        Get
            Return Me.queryTypeField
        End Get
        Set
            ' Stored as given. Nothing here checks that the type fits queryTable.
            Me.queryTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryTypeSupplied() As Boolean
        Get
            Return Me.queryTypeSuppliedField
        End Get
        Set
            Me.queryTypeSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property queryTableLabelField() As String
        Get
            Return Me.queryTableLabelFieldField
        End Get
        Set
            ' Setting this does not affect queryTableLabelFieldSupplied.
            Me.queryTableLabelFieldField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryTableLabelFieldSupplied() As Boolean
        Get
            Return Me.queryTableLabelFieldSuppliedField
        End Get
        Set
            Me.queryTableLabelFieldSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property queryTableLabelPrimaryKey() As String
        Get
            Return Me.queryTableLabelPrimaryKeyField
        End Get
        Set
            ' Stored unchanged. Nothing is written as a nil element.
            Me.queryTableLabelPrimaryKeyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryTableLabelPrimaryKeySupplied() As Boolean
        Get
            Return Me.queryTableLabelPrimaryKeySuppliedField
        End Get
        Set
            Me.queryTableLabelPrimaryKeySuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property queryTableLabelSecondaryKey() As String
        Get
            Return Me.queryTableLabelSecondaryKeyField
        End Get
        Set
            ' Stored unchanged, with no check against the primary key label.
            Me.queryTableLabelSecondaryKeyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryTableLabelSecondaryKeySupplied() As Boolean
        Get
            Return Me.queryTableLabelSecondaryKeySuppliedField
        End Get
        Set
            Me.queryTableLabelSecondaryKeySuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("queryFragmentsArray2", IsNullable:=false)>  _
    Public Property queryFragments2() As QueryFragment2()
        Get
            ' Returns the stored array itself, not a copy.
            Return Me.queryFragments2Field
        End Get
        Set
            ' Each entry is written in a queryFragmentsArray2 element. Nothing entries are
            ' skipped, because the items are declared non-nullable, and a Nothing array produces a
            ' nil queryFragments2 wrapper.
            Me.queryFragments2Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryFragmentsSupplied() As Boolean
        Get
            Return Me.queryFragmentsSuppliedField
        End Get
        Set
            ' Set independently of queryFragments2. Setting it to True with a Nothing array sends
            ' a nil wrapper together with true.
            Me.queryFragmentsSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class Components2
    
    ''' <summary>
    ''' The first of six Boolean flags in this class. Each one defaults to False and is always
    ''' written.
    ''' </summary>
    Private isAMInstalledField As Boolean
    
    Private isSDInstalledField As Boolean
    
    Private isRCInstalledField As Boolean
    
    ''' <summary>
    ''' Like the others, this flag reads back exactly what was last assigned. Nothing is computed
    ''' from the other flags.
    ''' </summary>
    Private isBABLDInstalledField As Boolean
    
    Private isSDESKInstalledField As Boolean
    
    ''' <summary>
    ''' Last of the six flags. A freshly created instance reports every flag as False.
    ''' </summary>
    Private isACInstalledField As Boolean
    
    '''<remarks/>
    Public Property isAMInstalled() As Boolean
        Get
            Return Me.isAMInstalledField
        End Get
        Set
            ' Setters store the value only. Setting one flag has no effect on the other five.
            Me.isAMInstalledField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property isSDInstalled() As Boolean
        Get
            Return Me.isSDInstalledField
        End Get
        Set
            Me.isSDInstalledField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property isRCInstalled() As Boolean
        Get
            Return Me.isRCInstalledField
        End Get
        Set
            Me.isRCInstalledField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property isBABLDInstalled() As Boolean
        Get
            Return Me.isBABLDInstalledField
        End Get
        Set
            Me.isBABLDInstalledField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property isSDESKInstalled() As Boolean
        Get
            Return Me.isSDESKInstalledField
        End Get
        Set
            Me.isSDESKInstalledField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property isACInstalled() As Boolean
        Get
            Return Me.isACInstalledField
        End Get
        Set
            Me.isACInstalledField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class FetchItemJobOrderProperties
    
    ''' <summary>
    ''' Name as text. Along with the path and comment below, it is nullable and written as nil when
    ''' Nothing.
    ''' </summary>
    Private fetchItemJobOrderNameField As String
    
    ''' <summary>
    ''' Path is kept as a plain string. It is not parsed, normalized or checked here.
    ''' </summary>
    Private fetchItemJobOrderPathField As String
    
    Private fetchItemJobOrderCommentField As String
    
    ''' <summary>
    ''' Position stored as a 64-bit Long, defaulting to 0. It is always written, so an unset
    ''' position goes out as 0.
    ''' </summary>
    Private orderPositionField As Long
    
    ''' <summary>
    ''' This member is typed Long, not Boolean, so it travels as a 64-bit integer. It defaults to 0,
    ''' and a caller marking the position as given sets it to a number, for example 1, rather than
    ''' True.
    ''' </summary>
    Private orderPositionSuppliedField As Long
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property fetchItemJobOrderName() As String
        Get
            Return Me.fetchItemJobOrderNameField
        End Get
        Set
            Me.fetchItemJobOrderNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property fetchItemJobOrderPath() As String
        Get
            Return Me.fetchItemJobOrderPathField
        End Get
        Set
            Me.fetchItemJobOrderPathField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property fetchItemJobOrderComment() As String
        Get
            Return Me.fetchItemJobOrderCommentField
        End Get
        Set
            Me.fetchItemJobOrderCommentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property orderPosition() As Long
        Get
            Return Me.orderPositionField
        End Get
        Set
            ' Any Long is accepted, including zero and negative values.
            Me.orderPositionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property orderPositionSupplied() As Long
        Get
            Return Me.orderPositionSuppliedField
        End Get
        Set
            ' The setter takes a Long and stores it unchanged, with no mapping to true or false.
            Me.orderPositionSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class DistributionContainerOrderProperties
    
    ''' <summary>
    ''' Order identifier as text. It is nullable, and when Nothing it is written as a nil
    ''' distributionContainerOrderId element.
    ''' </summary>
    Private distributionContainerOrderIdField As String
    
    Private distributionContainerOrderNameField As String
    
    ''' <summary>
    ''' Order type, written under distributionContainerOrderType with no IsNullable attribute.
    ''' </summary>
    Private distributionContainerOrderTypeField As DistributionContainerOrderType
    
    ''' <summary>
    ''' Nested job container data, serialized as a child element. It is Nothing until assigned and
    ''' is then written as nil.
    ''' </summary>
    Private jobContainerPropertiesField As SoftwareJobContainerProperties
    
    ''' <summary>
    ''' Second nested object. Nothing in this class keeps it consistent with
    ''' distributionContainerOrderType or with jobContainerProperties, so either, both or neither
    ''' may be set.
    ''' </summary>
    Private fetchItemOrderPropertiesField As FetchItemOrderProperties
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property distributionContainerOrderId() As String
        Get
            Return Me.distributionContainerOrderIdField
        End Get
        Set
            Me.distributionContainerOrderIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property distributionContainerOrderName() As String
        Get
            Return Me.distributionContainerOrderNameField
        End Get
        Set
            Me.distributionContainerOrderNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property distributionContainerOrderType() As DistributionContainerOrderType
        Get
            Return Me.distributionContainerOrderTypeField
        End Get
        Set
            ' Stored as given. Changing it does not clear or create either nested object.
            Me.distributionContainerOrderTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property jobContainerProperties() As SoftwareJobContainerProperties
        Get
            Return Me.jobContainerPropertiesField
        End Get
        Set
            ' Stores the reference without copying. Later changes to the same
            ' SoftwareJobContainerProperties instance show up in this object.
            Me.jobContainerPropertiesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property fetchItemOrderProperties() As FetchItemOrderProperties
        Get
            Return Me.fetchItemOrderPropertiesField
        End Get
        Set
            ' Reference stored as is. Nothing is written as a nil fetchItemOrderProperties
            ' element.
            Me.fetchItemOrderPropertiesField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SoftwareJobContainerProperties
    
    ''' <summary>
    ''' Container identifier as text. A Nothing value is written as a nil softwareJobContainerId
    ''' element.
    ''' </summary>
    Private softwareJobContainerIdField As String
    
    Private stateField As SoftwareJobContainerState
    
    ''' <summary>
    ''' Boolean seal flag. It defaults to False and is always written.
    ''' </summary>
    Private sealField As Boolean
    
    ''' <summary>
    ''' The counts below are independent Long fields that default to 0. None is computed from
    ''' another, so they agree only if the caller sets them that way.
    ''' </summary>
    Private noOfParentSoftwareJobContainersField As Long
    
    Private noOfChildSoftwareJobContainersField As Long
    
    Private noOfSoftwareJobsField As Long
    
    Private nameField As String
    
    Private commentField As String
    
    Private softwareJobContainerPropertyMaskField As SoftwareJobContainerPropertyMask
    
    ''' <summary>
    ''' A Date defaults to DateTime.MinValue and is always written, so an unset creation date goes
    ''' out as that minimum value rather than being left out.
    ''' </summary>
    Private creationDateField As Date
    
    ''' <summary>
    ''' Set separately from creationDate. Nothing here keeps it on or after the creation date.
    ''' </summary>
    Private changeDateField As Date
    
    Private attribMaskField As AttributeMask
    
    ''' <summary>
    ''' waitCount, activeCount, errorCount and okCount are plain Longs. Their sum is not checked
    ''' against noOfSoftwareJobs; for example, 2, 1, 0 and 3 can sit beside noOfSoftwareJobs = 10.
    ''' </summary>
    Private waitCountField As Long
    
    Private activeCountField As Long
    
    Private errorCountField As Long
    
    Private okCountField As Long
    
    ''' <summary>
    ''' Held as a Long rather than as a named set of states. It defaults to 0 and is always written.
    ''' </summary>
    Private renewStateField As Long
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwareJobContainerId() As String
        Get
            Return Me.softwareJobContainerIdField
        End Get
        Set
            Me.softwareJobContainerIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property state() As SoftwareJobContainerState
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property seal() As Boolean
        Get
            Return Me.sealField
        End Get
        Set
            ' Stored unchanged. Setting seal has no effect on state or on any count.
            Me.sealField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property noOfParentSoftwareJobContainers() As Long
        Get
            Return Me.noOfParentSoftwareJobContainersField
        End Get
        Set
            ' Any Long is accepted, including negative values.
            Me.noOfParentSoftwareJobContainersField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property noOfChildSoftwareJobContainers() As Long
        Get
            Return Me.noOfChildSoftwareJobContainersField
        End Get
        Set
            Me.noOfChildSoftwareJobContainersField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property noOfSoftwareJobs() As Long
        Get
            Return Me.noOfSoftwareJobsField
        End Get
        Set
            Me.noOfSoftwareJobsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            ' Nothing is written as a nil name element, because the property is marked IsNullable.
            Me.nameField = value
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
    Public Property softwareJobContainerPropertyMask() As SoftwareJobContainerPropertyMask
        Get
            Return Me.softwareJobContainerPropertyMaskField
        End Get
        Set
            Me.softwareJobContainerPropertyMaskField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property creationDate() As Date
        Get
            Return Me.creationDateField
        End Get
        Set
            ' Stored as given, with no time zone conversion done in this class.
            Me.creationDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property changeDate() As Date
        Get
            Return Me.changeDateField
        End Get
        Set
            Me.changeDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property attribMask() As AttributeMask
        Get
            Return Me.attribMaskField
        End Get
        Set
            ' Stores the value under attribMask. Nothing here relates it to
            ' softwareJobContainerPropertyMask.
            Me.attribMaskField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property waitCount() As Long
        Get
            Return Me.waitCountField
        End Get
        Set
            Me.waitCountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property activeCount() As Long
        Get
            Return Me.activeCountField
        End Get
        Set
            Me.activeCountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property errorCount() As Long
        Get
            Return Me.errorCountField
        End Get
        Set
            ' The setter only stores the value. It does not adjust okCount or any other count.
            Me.errorCountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property okCount() As Long
        Get
            Return Me.okCountField
        End Get
        Set
            Me.okCountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property renewState() As Long
        Get
            Return Me.renewStateField
        End Get
        Set
            ' Plain assignment. Any Long is kept.
            Me.renewStateField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class DistributionContainerOrderPropertiesRequired
    
    ''' <summary>
    ''' Five flags, one for each member of DistributionContainerOrderProperties, named after that
    ''' member with Required appended. All default to False and are always written.
    ''' </summary>
    Private distributionContainerOrderIdRequiredField As Boolean
    
    Private distributionContainerOrderNameRequiredField As Boolean
    
    Private distributionContainerOrderTypeRequiredField As Boolean
    
    ''' <summary>
    ''' Refers to the nested jobContainerProperties object as a whole; this class has no per-member
    ''' flags for its contents.
    ''' </summary>
    Private jobContainerPropertiesRequiredField As Boolean
    
    ''' <summary>
    ''' Last flag, matching fetchItemOrderProperties. Each setter in this class changes only its own
    ''' field.
    ''' </summary>
    Private fetchItemOrderPropertiesRequiredField As Boolean
    
    '''<remarks/>
    Public Property distributionContainerOrderIdRequired() As Boolean
        Get
            Return Me.distributionContainerOrderIdRequiredField
        End Get
        Set
            Me.distributionContainerOrderIdRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property distributionContainerOrderNameRequired() As Boolean
        Get
            Return Me.distributionContainerOrderNameRequiredField
        End Get
        Set
            Me.distributionContainerOrderNameRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property distributionContainerOrderTypeRequired() As Boolean
        Get
            Return Me.distributionContainerOrderTypeRequiredField
        End Get
        Set
            Me.distributionContainerOrderTypeRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property jobContainerPropertiesRequired() As Boolean
        Get
            Return Me.jobContainerPropertiesRequiredField
        End Get
        Set
            ' Stored as given. Nothing forces this flag to match the order type flag.
            Me.jobContainerPropertiesRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property fetchItemOrderPropertiesRequired() As Boolean
        Get
            Return Me.fetchItemOrderPropertiesRequiredField
        End Get
        Set
            Me.fetchItemOrderPropertiesRequiredField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class DistributionDomainProperties
    
    ''' <summary>
    ''' Two separate identifiers are kept, distributionDomainId and domainId, as unrelated strings.
    ''' Neither is derived from the other.
    ''' </summary>
    Private distributionDomainIdField As String
    
    Private domainIdField As String
    
    Private domainNameField As String
    
    Private domainDescriptionField As String
    
    ''' <summary>
    ''' Long with no range check. The setter stores values above 100 or below 0 unchanged. It
    ''' defaults to 0 and is always written.
    ''' </summary>
    Private percentSentField As Long
    
    ''' <summary>
    ''' The status, message and error code fields describe the distribution. A second, parallel set
    ''' of three fields describes the order.
    ''' </summary>
    Private distributionStatusField As DistributionStatus
    
    Private distributionMessageField As String
    
    ''' <summary>
    ''' Long error code defaulting to 0, so an unset code and an explicit 0 look the same on the
    ''' wire.
    ''' </summary>
    Private distributionErrorCodeField As Long
    
    Private distributionOrderStatusField As DistributionOrderStatus
    
    Private distributionOrderMessageField As String
    
    Private distributionOrderErrorCodeField As Long
    
    ''' <summary>
    ''' Long failed order number. It defaults to 0 and is written even when the order fields are
    ''' unset.
    ''' </summary>
    Private distributionFailedOrderNumberField As Long
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property distributionDomainId() As String
        Get
            Return Me.distributionDomainIdField
        End Get
        Set
            Me.distributionDomainIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property domainId() As String
        Get
            Return Me.domainIdField
        End Get
        Set
            Me.domainIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property domainName() As String
        Get
            Return Me.domainNameField
        End Get
        Set
            Me.domainNameField = value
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
    Public Property percentSent() As Long
        Get
            Return Me.percentSentField
        End Get
        Set
            ' For example, assigning 150 keeps 150; no clamping happens here.
            Me.percentSentField = value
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
    Public Property distributionMessage() As String
        Get
            Return Me.distributionMessageField
        End Get
        Set
            ' Message text stored as given. Nothing is written as a nil distributionMessage
            ' element.
            Me.distributionMessageField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property distributionErrorCode() As Long
        Get
            Return Me.distributionErrorCodeField
        End Get
        Set
            Me.distributionErrorCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property distributionOrderStatus() As DistributionOrderStatus
        Get
            Return Me.distributionOrderStatusField
        End Get
        Set
            Me.distributionOrderStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property distributionOrderMessage() As String
        Get
            Return Me.distributionOrderMessageField
        End Get
        Set
            Me.distributionOrderMessageField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property distributionOrderErrorCode() As Long
        Get
            Return Me.distributionOrderErrorCodeField
        End Get
        Set
            ' Set independently of distributionErrorCode. The two codes can differ freely.
            Me.distributionOrderErrorCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property distributionFailedOrderNumber() As Long
        Get
            Return Me.distributionFailedOrderNumberField
        End Get
        Set
            Me.distributionFailedOrderNumberField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class DistributionDomainPropertiesRequired
    
    ''' <summary>
    ''' Twelve flags, one for each member of DistributionDomainProperties in the same order, named
    ''' after that member with Required appended. All default to False.
    ''' </summary>
    Private distributionDomainIdRequiredField As Boolean
    
    Private domainIdRequiredField As Boolean
    
    Private domainNameRequiredField As Boolean
    
    Private domainDescriptionRequiredField As Boolean
    
    ''' <summary>
    ''' Like every flag in this class, it is written as true or false even when unset.
    ''' </summary>
    Private percentSentRequiredField As Boolean
    
    Private distributionStatusRequiredField As Boolean
    
    Private distributionMessageRequiredField As Boolean
    
    Private distributionErrorCodeRequiredField As Boolean
    
    Private distributionOrderStatusRequiredField As Boolean
    
    Private distributionOrderMessageRequiredField As Boolean
    
    Private distributionOrderErrorCodeRequiredField As Boolean
    
    ''' <summary>
    ''' Last of the twelve. A new member in DistributionDomainProperties needs a matching flag added
    ''' here by hand.
    ''' </summary>
    Private distributionFailedOrderNumberRequiredField As Boolean
    
    '''<remarks/>
    Public Property distributionDomainIdRequired() As Boolean
        Get
            Return Me.distributionDomainIdRequiredField
        End Get
        Set
            ' Each setter changes only its own field. Turning on one flag never turns on any
            ' other.
            Me.distributionDomainIdRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property domainIdRequired() As Boolean
        Get
            Return Me.domainIdRequiredField
        End Get
        Set
            Me.domainIdRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property domainNameRequired() As Boolean
        Get
            Return Me.domainNameRequiredField
        End Get
        Set
            Me.domainNameRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property domainDescriptionRequired() As Boolean
        Get
            Return Me.domainDescriptionRequiredField
        End Get
        Set
            Me.domainDescriptionRequiredField = value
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
    Public Property distributionStatusRequired() As Boolean
        Get
            Return Me.distributionStatusRequiredField
        End Get
        Set
            Me.distributionStatusRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property distributionMessageRequired() As Boolean
        Get
            Return Me.distributionMessageRequiredField
        End Get
        Set
            Me.distributionMessageRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property distributionErrorCodeRequired() As Boolean
        Get
            Return Me.distributionErrorCodeRequiredField
        End Get
        Set
            Me.distributionErrorCodeRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property distributionOrderStatusRequired() As Boolean
        Get
            Return Me.distributionOrderStatusRequiredField
        End Get
        Set
            Me.distributionOrderStatusRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property distributionOrderMessageRequired() As Boolean
        Get
            Return Me.distributionOrderMessageRequiredField
        End Get
        Set
            Me.distributionOrderMessageRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property distributionOrderErrorCodeRequired() As Boolean
        Get
            Return Me.distributionOrderErrorCodeRequiredField
        End Get
        Set
            Me.distributionOrderErrorCodeRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property distributionFailedOrderNumberRequired() As Boolean
        Get
            Return Me.distributionFailedOrderNumberRequiredField
        End Get
        Set
            Me.distributionFailedOrderNumberRequiredField = value
        End Set
    End Property
End Class
