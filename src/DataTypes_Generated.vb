' XML data types for a web service's security settings: permission values and flag sets for
' objects, groups, classes and profiles, plus owner and area-linkage records.
' SecurityProfileSpecialPermissionFlags is the innermost piece; SecurityObjectPermissions and the
' class-level records pair it with a permission value, and object, group and class records nest
' those per profile, either singly or in arrays. Profile and class records each have a Required
' companion whose Boolean flags mirror them member for member, and profiles also have create and
' set records whose values travel next to Boolean Supplied flags. No member has logic: each
' property reads or writes its own backing field, so the only state is per instance and no call
' order matters. XmlSerializer maps each public property to an element named exactly as the
' property, and the XmlElement and XmlArray settings decide whether Nothing is written as an
' xsi:nil element or left out.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Pairs one coarse permission value with an optional set of fine-grained flags, and is the unit
''' that object and group records embed per profile. Serializable lets runtime serializers copy the
''' private fields, XmlType places the type in the service's XML namespace, and DebuggerStepThrough
''' makes the debugger step over these plain accessors. The same attribute set is repeated on each
''' class below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SecurityObjectPermissions
    
    ''' <summary>
    ''' This member carries no IsNullable setting, so unlike the flags below it is never written as
    ''' an xsi:nil element.
    ''' </summary>
    Private securityProfilePermissionField As SecurityProfilePermission
    
    ''' <summary>
    ''' Starts as Nothing, and stays Nothing unless a caller assigns a flag set; with IsNullable
    ''' true a Nothing value is still written, as an empty element marked xsi:nil rather than being
    ''' dropped.
    ''' </summary>
    Private securityProfileSpecialPermissionFlagsField As SecurityProfileSpecialPermissionFlags
    
    '''<remarks/>
    Public Property securityProfilePermission() As SecurityProfilePermission
        Get
            Return Me.securityProfilePermissionField
        End Get
        Set
            ' Stores the value as given, with no check against the flags; any pairing of
            ' permission and flags is accepted.
            Me.securityProfilePermissionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityProfileSpecialPermissionFlags() As SecurityProfileSpecialPermissionFlags
        Get
            ' After reading XML where this element is nil or absent, this returns Nothing, so
            ' callers must test for Nothing before reading any single flag.
            Return Me.securityProfileSpecialPermissionFlagsField
        End Get
        Set
            ' Keeps the reference itself, so later changes to that flag set show through here and
            ' in any other record holding the same instance.
            Me.securityProfileSpecialPermissionFlagsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SecurityProfileSpecialPermissionFlags
    
    ''' <summary>
    ''' Eight independent Booleans, all False on a new instance; no member reads or adjusts another,
    ''' so combinations such as write without read are stored as given. None has a matching
    ''' Specified member, so XmlSerializer writes each one on every call and a reader cannot tell an
    ''' unset flag from one set to False. This type is shared by SecurityObjectPermissions,
    ''' SecurityClassPermissionsForSecurityProfile, SecurityClassPermissions and
    ''' CreateSecurityProfileProperties.
    ''' </summary>
    Private createPermissionField As Boolean
    
    Private viewPermissionField As Boolean
    
    Private readPermissionField As Boolean
    
    Private writePermissionField As Boolean
    
    Private executePermissionField As Boolean
    
    Private deletePermissionField As Boolean
    
    Private changePermissionField As Boolean
    
    ''' <summary>
    ''' The property is spelled takeOwnerShipPermission, and the element name is taken from it
    ''' exactly; XML names are case-sensitive, so changing the casing here changes what goes over
    ''' the wire.
    ''' </summary>
    Private takeOwnerShipPermissionField As Boolean
    
    '''<remarks/>
    Public Property createPermission() As Boolean
        Get
            Return Me.createPermissionField
        End Get
        Set
            ' Plain assignment with no side effects; setting this does not touch the other seven
            ' flags.
            Me.createPermissionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property viewPermission() As Boolean
        Get
            Return Me.viewPermissionField
        End Get
        Set
            ' When XmlSerializer reads a message it calls these setters for each element it finds;
            ' an element missing from the input leaves the field at False.
            Me.viewPermissionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property readPermission() As Boolean
        Get
            Return Me.readPermissionField
        End Get
        Set
            Me.readPermissionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property writePermission() As Boolean
        Get
            Return Me.writePermissionField
        End Get
        Set
            Me.writePermissionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property executePermission() As Boolean
        Get
            Return Me.executePermissionField
        End Get
        Set
            Me.executePermissionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property deletePermission() As Boolean
        Get
            Return Me.deletePermissionField
        End Get
        Set
            Me.deletePermissionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property changePermission() As Boolean
        Get
            Return Me.changePermissionField
        End Get
        Set
            ' Stored independently of takeOwnerShipPermission and the rest; nothing here derives
            ' one flag from another.
            Me.changePermissionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property takeOwnerShipPermission() As Boolean
        Get
            Return Me.takeOwnerShipPermissionField
        End Get
        Set
            ' Accepts True or False only; there is no third state, which is why
            ' CreateSecurityProfileProperties carries a separate Supplied flag for the whole set.
            Me.takeOwnerShipPermissionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SetSecurityObjectPermissions
    
    ''' <summary>
    ''' Names a profile by UUID and gives its permissions on one object. Its fields match
    ''' SecurityObjectProfilePermission exactly, but the two are distinct types with distinct XML
    ''' type names, so moving data between them means copying the two properties one by one.
    ''' </summary>
    Private securityProfileUUIDField As String
    
    ''' <summary>
    ''' Holds the whole permission pair by reference; Nothing is written as an xsi:nil element
    ''' because of IsNullable below.
    ''' </summary>
    Private securityObjectPermissionsField As SecurityObjectPermissions
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityProfileUUID() As String
        Get
            Return Me.securityProfileUUIDField
        End Get
        Set
            ' The UUID string is stored unchecked; an empty string and Nothing differ on the wire,
            ' since Nothing becomes an xsi:nil element.
            Me.securityProfileUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityObjectPermissions() As SecurityObjectPermissions
        Get
            Return Me.securityObjectPermissionsField
        End Get
        Set
            ' Stores the reference only, so assigning one SecurityObjectPermissions instance to
            ' several records links them: changing its flags afterwards changes what every one of
            ' those records serializes.
            Me.securityObjectPermissionsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SecurityObjectProfilePermission
    
    ''' <summary>
    ''' One entry of the per-profile list in GetSecurityObjectsPermissions: the profile UUID plus
    ''' that profile's permission pair on the object.
    ''' </summary>
    Private securityProfileUUIDField As String
    
    Private securityObjectPermissionsField As SecurityObjectPermissions
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityProfileUUID() As String
        Get
            Return Me.securityProfileUUIDField
        End Get
        Set
            ' No check that the UUID is well formed or unique within the enclosing array;
            ' duplicates are kept as separate entries.
            Me.securityProfileUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityObjectPermissions() As SecurityObjectPermissions
        Get
            Return Me.securityObjectPermissionsField
        End Get
        Set
            Me.securityObjectPermissionsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class GetSecurityObjectsPermissions
    
    ''' <summary>
    ''' Describes one object's security: its UUID, its owner string, an inheritance level and the
    ''' list of per-profile permission entries.
    ''' </summary>
    Private securityObjectUUIDField As String
    
    Private securityObjectOwnerField As String
    
    ''' <summary>
    ''' Carries no IsNullable setting, so it is never written as an xsi:nil element, unlike the
    ''' string members around it.
    ''' </summary>
    Private inheritLevelField As InheritanceLevel
    
    ''' <summary>
    ''' Serialized as a wrapper element named arrayOfSecurityObjectProfilePermission with one child
    ''' per entry named securityObjectProfilePermissionArray. For example, two entries give a
    ''' wrapper with two such children; a zero-length array gives an empty wrapper; Nothing gives a
    ''' wrapper marked xsi:nil. Because IsNullable is false for the items, a Nothing slot inside the
    ''' array produces no child element, so the count read back can be lower than the count written.
    ''' </summary>
    Private arrayOfSecurityObjectProfilePermissionField() As SecurityObjectProfilePermission
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityObjectUUID() As String
        Get
            Return Me.securityObjectUUIDField
        End Get
        Set
            Me.securityObjectUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityObjectOwner() As String
        Get
            Return Me.securityObjectOwnerField
        End Get
        Set
            Me.securityObjectOwnerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property inheritLevel() As InheritanceLevel
        Get
            Return Me.inheritLevelField
        End Get
        Set
            Me.inheritLevelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("securityObjectProfilePermissionArray", IsNullable:=false)>  _
    Public Property arrayOfSecurityObjectProfilePermission() As SecurityObjectProfilePermission()
        Get
            ' Returns the stored array itself, so a caller that replaces an element of it changes
            ' this object without calling the setter.
            Return Me.arrayOfSecurityObjectProfilePermissionField
        End Get
        Set
            Me.arrayOfSecurityObjectProfilePermissionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SecurityGroupPermissionsForAllSecurityProfiles
    
    ''' <summary>
    ''' One profile's permissions on a security group, kept as two separate pairs: objectPermissions
    ''' and membersPermissions. Each may be Nothing on its own, and both may point to the same
    ''' instance.
    ''' </summary>
    Private securityProfileUUIDField As String
    
    Private objectPermissionsField As SecurityObjectPermissions
    
    ''' <summary>
    ''' Independent of objectPermissions; setting one leaves the other untouched.
    ''' </summary>
    Private membersPermissionsField As SecurityObjectPermissions
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityProfileUUID() As String
        Get
            Return Me.securityProfileUUIDField
        End Get
        Set
            Me.securityProfileUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property objectPermissions() As SecurityObjectPermissions
        Get
            Return Me.objectPermissionsField
        End Get
        Set
            Me.objectPermissionsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property membersPermissions() As SecurityObjectPermissions
        Get
            Return Me.membersPermissionsField
        End Get
        Set
            Me.membersPermissionsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SetSecurityGroupPermissions
    
    ''' <summary>
    ''' Request shape for setting a profile's group permissions. Each permission pair has a Boolean
    ''' Supplied partner; the code does not link them, so assigning objectPermissions leaves
    ''' objectPermissionsSupplied at its default of False until a caller sets it.
    ''' </summary>
    Private securityProfileUUIDField As String
    
    Private objectPermissionsField As SecurityObjectPermissions
    
    ''' <summary>
    ''' Not named to match XmlSerializer's Specified pattern, so it does not control whether
    ''' objectPermissions is written; it is sent as an ordinary element of its own on every call.
    ''' </summary>
    Private objectPermissionsSuppliedField As Boolean
    
    Private membersPermissionsField As SecurityObjectPermissions
    
    ''' <summary>
    ''' The element is named memberPermissionsSupplied, as the property is spelled, while its
    ''' partner is membersPermissions; the XML names follow each property exactly.
    ''' </summary>
    Private memberPermissionsSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityProfileUUID() As String
        Get
            Return Me.securityProfileUUIDField
        End Get
        Set
            Me.securityProfileUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property objectPermissions() As SecurityObjectPermissions
        Get
            Return Me.objectPermissionsField
        End Get
        Set
            ' Stores the reference as given; a Nothing here is still written, as an xsi:nil
            ' element.
            Me.objectPermissionsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property objectPermissionsSupplied() As Boolean
        Get
            Return Me.objectPermissionsSuppliedField
        End Get
        Set
            Me.objectPermissionsSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property membersPermissions() As SecurityObjectPermissions
        Get
            Return Me.membersPermissionsField
        End Get
        Set
            Me.membersPermissionsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property memberPermissionsSupplied() As Boolean
        Get
            Return Me.memberPermissionsSuppliedField
        End Get
        Set
            ' Plain flag storage, defaulting to False; nothing checks it against
            ' membersPermissions being Nothing or not.
            Me.memberPermissionsSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SecurityGroupProfilePermission
    
    ''' <summary>
    ''' Same members as SecurityGroupPermissionsForAllSecurityProfiles under a different XML type
    ''' name; this is the item type for the array in GetSecurityGroupPermissions.
    ''' </summary>
    Private securityProfileUUIDField As String
    
    Private objectPermissionsField As SecurityObjectPermissions
    
    Private membersPermissionsField As SecurityObjectPermissions
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityProfileUUID() As String
        Get
            Return Me.securityProfileUUIDField
        End Get
        Set
            Me.securityProfileUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property objectPermissions() As SecurityObjectPermissions
        Get
            Return Me.objectPermissionsField
        End Get
        Set
            Me.objectPermissionsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property membersPermissions() As SecurityObjectPermissions
        Get
            Return Me.membersPermissionsField
        End Get
        Set
            Me.membersPermissionsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class GetSecurityGroupPermissions
    
    ''' <summary>
    ''' Describes one security group: its UUID, owner string, inheritance level and the per-profile
    ''' permission entries for the group and its members.
    ''' </summary>
    Private securityGroupUUIDField As String
    
    Private securityObjectOwnerField As String
    
    Private inheritLevelField As InheritanceLevel
    
    ''' <summary>
    ''' Written as a wrapper element named arrayOfSecurityGroupProfilePermission whose children are
    ''' each named securityGroupProfilePermissionArray; Nothing gives a nil wrapper, and Nothing
    ''' slots inside the array are skipped rather than written.
    ''' </summary>
    Private arrayOfSecurityGroupProfilePermissionField() As SecurityGroupProfilePermission
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityGroupUUID() As String
        Get
            Return Me.securityGroupUUIDField
        End Get
        Set
            Me.securityGroupUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityObjectOwner() As String
        Get
            Return Me.securityObjectOwnerField
        End Get
        Set
            Me.securityObjectOwnerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property inheritLevel() As InheritanceLevel
        Get
            Return Me.inheritLevelField
        End Get
        Set
            Me.inheritLevelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("securityGroupProfilePermissionArray", IsNullable:=false)>  _
    Public Property arrayOfSecurityGroupProfilePermission() As SecurityGroupProfilePermission()
        Get
            ' Returns the stored array reference, not a copy, so edits to its entries change this
            ' record.
            Return Me.arrayOfSecurityGroupProfilePermissionField
        End Get
        Set
            Me.arrayOfSecurityGroupProfilePermissionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SecurityClassPermissionsForSecurityProfile
    
    ''' <summary>
    ''' One profile's rights on a security class type: the class type, the permission value and
    ''' optional flags. It has no profile UUID member, so the profile it belongs to is known only
    ''' from context.
    ''' </summary>
    Private securityClassTypeField As SecurityClassType
    
    Private securityProfilePermissionField As SecurityProfilePermission
    
    ''' <summary>
    ''' May be Nothing; with IsNullable true that is written as an xsi:nil element.
    ''' </summary>
    Private securityProfileSpecialPermissionFlagsField As SecurityProfileSpecialPermissionFlags
    
    '''<remarks/>
    Public Property securityClassType() As SecurityClassType
        Get
            Return Me.securityClassTypeField
        End Get
        Set
            Me.securityClassTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityProfilePermission() As SecurityProfilePermission
        Get
            Return Me.securityProfilePermissionField
        End Get
        Set
            Me.securityProfilePermissionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityProfileSpecialPermissionFlags() As SecurityProfileSpecialPermissionFlags
        Get
            Return Me.securityProfileSpecialPermissionFlagsField
        End Get
        Set
            Me.securityProfileSpecialPermissionFlagsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SecurityClassPermissionProperties
    
    ''' <summary>
    ''' A class type with the full list of per-profile permission entries for it.
    ''' </summary>
    Private securityClassTypeField As SecurityClassType
    
    ''' <summary>
    ''' Each entry is written under the element name securityClassPermissionsArray, inside a wrapper
    ''' named arrayOfSecurityClassPermissions; a Nothing array gives a nil wrapper and Nothing
    ''' entries are skipped.
    ''' </summary>
    Private arrayOfSecurityClassPermissionsField() As SecurityClassPermissions
    
    '''<remarks/>
    Public Property securityClassType() As SecurityClassType
        Get
            Return Me.securityClassTypeField
        End Get
        Set
            Me.securityClassTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("securityClassPermissionsArray", IsNullable:=false)>  _
    Public Property arrayOfSecurityClassPermissions() As SecurityClassPermissions()
        Get
            Return Me.arrayOfSecurityClassPermissionsField
        End Get
        Set
            Me.arrayOfSecurityClassPermissionsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SecurityClassPermissions
    
    ''' <summary>
    ''' A profile UUID with that profile's permission value and optional flags, flattened rather
    ''' than nested in SecurityObjectPermissions; it is the item type of both class-level arrays.
    ''' </summary>
    Private securityProfileUUIDField As String
    
    Private securityProfilePermissionField As SecurityProfilePermission
    
    ''' <summary>
    ''' Stores a reference; several entries may share one flag set, so a change to it shows in each
    ''' of them.
    ''' </summary>
    Private securityProfileSpecialPermissionFlagsField As SecurityProfileSpecialPermissionFlags
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityProfileUUID() As String
        Get
            Return Me.securityProfileUUIDField
        End Get
        Set
            Me.securityProfileUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityProfilePermission() As SecurityProfilePermission
        Get
            Return Me.securityProfilePermissionField
        End Get
        Set
            Me.securityProfilePermissionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityProfileSpecialPermissionFlags() As SecurityProfileSpecialPermissionFlags
        Get
            Return Me.securityProfileSpecialPermissionFlagsField
        End Get
        Set
            Me.securityProfileSpecialPermissionFlagsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SecurityClassProperties
    
    ''' <summary>
    ''' A security class record: type, UUID, owner string and the per-profile permission list. Its
    ''' four members are mirrored one for one by the Boolean flags in
    ''' SecurityClassPropertiesRequired.
    ''' </summary>
    Private securityClassTypeField As SecurityClassType
    
    Private securityClassUUIDField As String
    
    Private securityClassOwnerField As String
    
    ''' <summary>
    ''' Items use the same element name, securityClassPermissionsArray, as the list in
    ''' SecurityClassPermissionProperties, though the wrapper here is named
    ''' arrSecurityClassPermissions after this property.
    ''' </summary>
    Private arrSecurityClassPermissionsField() As SecurityClassPermissions
    
    '''<remarks/>
    Public Property securityClassType() As SecurityClassType
        Get
            Return Me.securityClassTypeField
        End Get
        Set
            Me.securityClassTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityClassUUID() As String
        Get
            Return Me.securityClassUUIDField
        End Get
        Set
            Me.securityClassUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityClassOwner() As String
        Get
            Return Me.securityClassOwnerField
        End Get
        Set
            Me.securityClassOwnerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("securityClassPermissionsArray", IsNullable:=false)>  _
    Public Property arrSecurityClassPermissions() As SecurityClassPermissions()
        Get
            Return Me.arrSecurityClassPermissionsField
        End Get
        Set
            ' Keeps the caller's array reference; a zero-length array is written as an empty
            ' wrapper, while Nothing is written as nil.
            Me.arrSecurityClassPermissionsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SecurityClassPropertiesRequired
    
    ''' <summary>
    ''' Four Booleans, one per member of SecurityClassProperties, all False on a new instance. Each
    ''' is written on every call since none has a Specified partner.
    ''' </summary>
    Private securityClassTypeRequiredField As Boolean
    
    Private securityClassUUIDRequiredField As Boolean
    
    Private securityClassOwnerRequiredField As Boolean
    
    Private securityClassPermissionsRequiredField As Boolean
    
    '''<remarks/>
    Public Property securityClassTypeRequired() As Boolean
        Get
            Return Me.securityClassTypeRequiredField
        End Get
        Set
            Me.securityClassTypeRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityClassUUIDRequired() As Boolean
        Get
            Return Me.securityClassUUIDRequiredField
        End Get
        Set
            Me.securityClassUUIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityClassOwnerRequired() As Boolean
        Get
            Return Me.securityClassOwnerRequiredField
        End Get
        Set
            Me.securityClassOwnerRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityClassPermissionsRequired() As Boolean
        Get
            Return Me.securityClassPermissionsRequiredField
        End Get
        Set
            Me.securityClassPermissionsRequiredField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CreateSecurityProfileProperties
    
    ''' <summary>
    ''' Values for a new profile. Every member except the name has a Boolean Supplied partner, and
    ''' no code links a value to its partner, so each partner stays False until set directly.
    ''' </summary>
    Private securityProfileNameField As String
    
    Private securityProfileDescriptionField As String
    
    ''' <summary>
    ''' Defaults to False even when securityProfileDescription holds text; the two are separate
    ''' elements on the wire.
    ''' </summary>
    Private securityProfileDescriptionSuppliedField As Boolean
    
    ''' <summary>
    ''' As a Boolean this is always written, so False here looks the same whether chosen or never
    ''' set; securityAreaEnabledSupplied is the separate element carried beside it.
    ''' </summary>
    Private securityAreaEnabledField As Boolean
    
    Private securityAreaEnabledSuppliedField As Boolean
    
    ''' <summary>
    ''' No IsNullable setting, so this member is never written as nil; its Supplied partner follows.
    ''' </summary>
    Private securityProfilePermissionField As SecurityProfilePermission
    
    Private securityProfilePermissionSuppliedField As Boolean
    
    ''' <summary>
    ''' May be Nothing, written as an xsi:nil element, and is independent of
    ''' SecurityProfileSpecialPermissionFlagsSupplied.
    ''' </summary>
    Private securityProfileSpecialPermissionFlagsField As SecurityProfileSpecialPermissionFlags
    
    ''' <summary>
    ''' The property exposing this field is spelled SecurityProfileSpecialPermissionFlagsSupplied
    ''' with a leading capital, so its element name begins with a capital while its neighbours do
    ''' not; renaming it changes the wire name.
    ''' </summary>
    Private securityProfileSpecialPermissionFlagsSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityProfileName() As String
        Get
            Return Me.securityProfileNameField
        End Get
        Set
            Me.securityProfileNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityProfileDescription() As String
        Get
            Return Me.securityProfileDescriptionField
        End Get
        Set
            Me.securityProfileDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityProfileDescriptionSupplied() As Boolean
        Get
            Return Me.securityProfileDescriptionSuppliedField
        End Get
        Set
            Me.securityProfileDescriptionSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityAreaEnabled() As Boolean
        Get
            Return Me.securityAreaEnabledField
        End Get
        Set
            Me.securityAreaEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityAreaEnabledSupplied() As Boolean
        Get
            Return Me.securityAreaEnabledSuppliedField
        End Get
        Set
            Me.securityAreaEnabledSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityProfilePermission() As SecurityProfilePermission
        Get
            Return Me.securityProfilePermissionField
        End Get
        Set
            Me.securityProfilePermissionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityProfilePermissionSupplied() As Boolean
        Get
            Return Me.securityProfilePermissionSuppliedField
        End Get
        Set
            Me.securityProfilePermissionSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityProfileSpecialPermissionFlags() As SecurityProfileSpecialPermissionFlags
        Get
            Return Me.securityProfileSpecialPermissionFlagsField
        End Get
        Set
            Me.securityProfileSpecialPermissionFlagsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SecurityProfileSpecialPermissionFlagsSupplied() As Boolean
        Get
            Return Me.securityProfileSpecialPermissionFlagsSuppliedField
        End Get
        Set
            Me.securityProfileSpecialPermissionFlagsSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SetSecurityProfileProperties
    
    ''' <summary>
    ''' Values for changing an existing profile: name, description and the area-enabled flag, each
    ''' with a Boolean Supplied partner. It carries no permission or flag members.
    ''' </summary>
    Private securityProfileNameField As String
    
    ''' <summary>
    ''' Set independently of securityProfileName; a name assigned without this flag still travels
    ''' with this flag as False.
    ''' </summary>
    Private securityProfileNameSuppliedField As Boolean
    
    Private securityProfileDescriptionField As String
    
    Private securityProfileDescriptionSuppliedField As Boolean
    
    ''' <summary>
    ''' Always written as true or false, so only its Supplied partner distinguishes a chosen False
    ''' from a default one.
    ''' </summary>
    Private securityAreaEnabledField As Boolean
    
    Private securityAreaEnabledSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityProfileName() As String
        Get
            Return Me.securityProfileNameField
        End Get
        Set
            Me.securityProfileNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityProfileNameSupplied() As Boolean
        Get
            Return Me.securityProfileNameSuppliedField
        End Get
        Set
            Me.securityProfileNameSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityProfileDescription() As String
        Get
            Return Me.securityProfileDescriptionField
        End Get
        Set
            Me.securityProfileDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityProfileDescriptionSupplied() As Boolean
        Get
            Return Me.securityProfileDescriptionSuppliedField
        End Get
        Set
            Me.securityProfileDescriptionSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityAreaEnabled() As Boolean
        Get
            Return Me.securityAreaEnabledField
        End Get
        Set
            Me.securityAreaEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityAreaEnabledSupplied() As Boolean
        Get
            Return Me.securityAreaEnabledSuppliedField
        End Get
        Set
            Me.securityAreaEnabledSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SecurityProfileProperties
    
    ''' <summary>
    ''' A full profile record: UUID, owner, name, description, profile type and two Booleans. Its
    ''' seven members are mirrored one for one by SecurityProfilePropertiesRequired.
    ''' </summary>
    Private securityProfileUUIDField As String
    
    Private securityProfileOwnerField As String
    
    Private securityProfileNameField As String
    
    Private securityProfileDescriptionField As String
    
    ''' <summary>
    ''' No IsNullable setting, so this member is never written as nil, unlike the four strings above
    ''' it.
    ''' </summary>
    Private securityProfileTypeField As SecurityProfileType
    
    ''' <summary>
    ''' Plain Boolean, False by default and after reading XML that lacks the element.
    ''' </summary>
    Private builtInProfileField As Boolean
    
    Private securityAreaEnabledField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityProfileUUID() As String
        Get
            Return Me.securityProfileUUIDField
        End Get
        Set
            Me.securityProfileUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityProfileOwner() As String
        Get
            Return Me.securityProfileOwnerField
        End Get
        Set
            Me.securityProfileOwnerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityProfileName() As String
        Get
            Return Me.securityProfileNameField
        End Get
        Set
            Me.securityProfileNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityProfileDescription() As String
        Get
            Return Me.securityProfileDescriptionField
        End Get
        Set
            Me.securityProfileDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityProfileType() As SecurityProfileType
        Get
            Return Me.securityProfileTypeField
        End Get
        Set
            Me.securityProfileTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property builtInProfile() As Boolean
        Get
            Return Me.builtInProfileField
        End Get
        Set
            Me.builtInProfileField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityAreaEnabled() As Boolean
        Get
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
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SecurityProfilePropertiesRequired
    
    ''' <summary>
    ''' Seven Booleans, one per member of SecurityProfileProperties, all False on a new instance and
    ''' each written on every call.
    ''' </summary>
    Private securityProfileUUIDRequiredField As Boolean
    
    Private securityProfileOwnerRequiredField As Boolean
    
    Private securityProfileNameRequiredField As Boolean
    
    Private securityProfileDescriptionRequiredField As Boolean
    
    Private securityProfileTypeRequiredField As Boolean
    
    ''' <summary>
    ''' The element is named builtinProfileRequired, as the property is spelled, while the mirrored
    ''' member is builtInProfile; element names follow each property exactly and are case-sensitive.
    ''' </summary>
    Private builtinProfileRequiredField As Boolean
    
    Private securityAreaEnabledRequiredField As Boolean
    
    '''<remarks/>
    Public Property securityProfileUUIDRequired() As Boolean
        Get
            Return Me.securityProfileUUIDRequiredField
        End Get
        Set
            Me.securityProfileUUIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityProfileOwnerRequired() As Boolean
        Get
            Return Me.securityProfileOwnerRequiredField
        End Get
        Set
            Me.securityProfileOwnerRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityProfileNameRequired() As Boolean
        Get
            Return Me.securityProfileNameRequiredField
        End Get
        Set
            Me.securityProfileNameRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityProfileDescriptionRequired() As Boolean
        Get
            Return Me.securityProfileDescriptionRequiredField
        End Get
        Set
            Me.securityProfileDescriptionRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityProfileTypeRequired() As Boolean
        Get
            Return Me.securityProfileTypeRequiredField
        End Get
        Set
            Me.securityProfileTypeRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property builtinProfileRequired() As Boolean
        Get
            Return Me.builtinProfileRequiredField
        End Get
        Set
            Me.builtinProfileRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityAreaEnabledRequired() As Boolean
        Get
            Return Me.securityAreaEnabledRequiredField
        End Get
        Set
            Me.securityAreaEnabledRequiredField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SecurityObjectOwner
    
    ''' <summary>
    ''' Pairs an object UUID with an owner string; both may be Nothing and are then written as
    ''' xsi:nil elements.
    ''' </summary>
    Private securityObjectUUIDField As String
    
    Private securityObjectOwnerField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityObjectUUID() As String
        Get
            Return Me.securityObjectUUIDField
        End Get
        Set
            Me.securityObjectUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityObjectOwner() As String
        Get
            Return Me.securityObjectOwnerField
        End Get
        Set
            Me.securityObjectOwnerField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SecurityObjectLinkageProperties
    
    ''' <summary>
    ''' One link between an object and a security area, given by the area's name and a linkage
    ''' value.
    ''' </summary>
    Private securityAreaNameField As String
    
    ''' <summary>
    ''' No IsNullable setting, so this member is never written as nil, unlike securityAreaName.
    ''' </summary>
    Private securityAreaLinkageField As SecurityAreaLinkage
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityAreaName() As String
        Get
            Return Me.securityAreaNameField
        End Get
        Set
            Me.securityAreaNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityAreaLinkage() As SecurityAreaLinkage
        Get
            Return Me.securityAreaLinkageField
        End Get
        Set
            Me.securityAreaLinkageField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SecurityObjectSecurityAreaLinkages
    
    ''' <summary>
    ''' An object UUID with the list of its security area linkages.
    ''' </summary>
    Private securityObjectUUIDField As String
    
    ''' <summary>
    ''' Written as a wrapper named securityObjectLinkagesPropertiesArray whose children are each
    ''' named securityObjectLinkageProperties; Nothing gives a nil wrapper, a zero-length array an
    ''' empty one, and Nothing entries are skipped.
    ''' </summary>
    Private securityObjectLinkagesPropertiesArrayField() As SecurityObjectLinkageProperties
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityObjectUUID() As String
        Get
            Return Me.securityObjectUUIDField
        End Get
        Set
            Me.securityObjectUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("securityObjectLinkageProperties", IsNullable:=false)>  _
    Public Property securityObjectLinkagesPropertiesArray() As SecurityObjectLinkageProperties()
        Get
            Return Me.securityObjectLinkagesPropertiesArrayField
        End Get
        Set
            ' Stores the caller's array reference, so later edits to that array change what this
            ' record serializes.
            Me.securityObjectLinkagesPropertiesArrayField = value
        End Set
    End Property
End Class
