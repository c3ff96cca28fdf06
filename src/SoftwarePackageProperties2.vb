' Holds the descriptive record of one software package in a plain XML-serializable container. Each
' private field backs one public property whose getter and setter only read and write that field,
' with no validation or derived values. The XML serializer maps each public property to a child
' element named exactly like the property, in declaration order, under the class's namespace.
' String properties marked IsNullable become xsi:nil elements when Nothing, while the Boolean,
' Long and Date properties are always written with whatever they hold.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Serializable lets runtime formatters copy the private fields directly. DebuggerStepThrough makes
''' the debugger step over the accessors. The XmlType namespace qualifies every element written for
''' this type, so changing it breaks matching with peers that expect that namespace.
''' </summary>
<System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class SoftwarePackageProperties2
    
    ''' <summary>
    ''' The XML serializer ignores these private fields and works through the properties. Runtime
    ''' formatters enabled by Serializable store the fields by name, so renaming a field breaks
    ''' previously serialized data even when the property name stays the same.
    ''' </summary>
    Private softwarePackageIdField As String
    
    Private softwarePackageNameField As String
    
    Private softwarePackageVersionField As String
    
    Private basedOnSoftwarePackageIdField As String
    
    Private basedOnSoftwarePackageNameField As String
    
    Private basedOnSoftwarePackageVersionField As String
    
    Private supplierField As String
    
    Private commentField As String
    
    Private sourcePathField As String
    
    Private softwarePackageTypeField As SoftwarePackageType
    
    Private userSelectableField As Boolean
    
    Private softwarePackageDataSourceField As SourceMedium
    
    Private softwarePackageFiledByField As SoftwarePackageFiledBy
    
    Private registrationDateTimeField As System.DateTime
    
    Private changeDateTimeField As System.DateTime
    
    Private packageTypeField As SoftwarePackagingType
    
    Private packetSizeField As Long
    
    Private buildOnSizeField As Long
    
    Private archivePathField As String
    
    Private archiveCommentField As String
    
    Private archivedByField As String
    
    Private archiveFlagField As ArchivePath
    
    Private archDateTimeField As System.DateTime
    
    Private softwarePackageMaskField As SoftwarePackageMask
    
    Private formatField As PackageFormat
    
    ''' <summary>
    ''' With IsNullable, a Nothing value is written as an empty element carrying xsi:nil="true" and
    ''' reads back as Nothing. An empty string instead gives a plain empty element and reads back as
    ''' an empty string, so the two cases stay distinct on the wire.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property softwarePackageId() As String
        Get
            Return Me.softwarePackageIdField
        End Get
        Set
            Me.softwarePackageIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property softwarePackageName() As String
        Get
            Return Me.softwarePackageNameField
        End Get
        Set
            Me.softwarePackageNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property softwarePackageVersion() As String
        Get
            Return Me.softwarePackageVersionField
        End Get
        Set
            Me.softwarePackageVersionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The three basedOn values are stored independently of each other and of the package's own
    ''' identifiers. Nothing checks that all three are set together.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property basedOnSoftwarePackageId() As String
        Get
            Return Me.basedOnSoftwarePackageIdField
        End Get
        Set
            Me.basedOnSoftwarePackageIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property basedOnSoftwarePackageName() As String
        Get
            Return Me.basedOnSoftwarePackageNameField
        End Get
        Set
            Me.basedOnSoftwarePackageNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property basedOnSoftwarePackageVersion() As String
        Get
            Return Me.basedOnSoftwarePackageVersionField
        End Get
        Set
            Me.basedOnSoftwarePackageVersionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property supplier() As String
        Get
            Return Me.supplierField
        End Get
        Set
            Me.supplierField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property comment() As String
        Get
            Return Me.commentField
        End Get
        Set
            Me.commentField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property sourcePath() As String
        Get
            Return Me.sourcePathField
        End Get
        Set
            Me.sourcePathField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This and the later non-string properties have no IsNullable attribute, so they get no nil
    ''' handling. For value types the serializer writes whatever value is held, including the
    ''' default when never assigned.
    ''' </summary>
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
    
    ''' <summary>
    ''' A Date that was never assigned is still serialized, as DateTime.MinValue
    ''' (0001-01-01T00:00:00), so a receiver cannot tell an absent value from that minimum. The same
    ''' holds for changeDateTime and archDateTime.
    ''' </summary>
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
    
    ''' <summary>
    ''' Long is 64-bit, so sizes above 2147483647 fit. A never-assigned size is sent as 0, which
    ''' cannot be told apart from a real zero, and no check rejects negative values.
    ''' </summary>
    Public Property packetSize() As Long
        Get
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
    
    ''' <summary>
    ''' The archive strings are independent of archiveFlag and archDateTime. Setting one does not
    ''' update or clear the others, so callers must keep them consistent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property archivePath() As String
        Get
            Return Me.archivePathField
        End Get
        Set
            Me.archivePathField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property archiveComment() As String
        Get
            Return Me.archiveCommentField
        End Get
        Set
            Me.archiveCommentField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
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
    
    ''' <summary>
    ''' Unlike the IsNullable strings, this reference has no nil form. When it is Nothing, the whole
    ''' softwarePackageMask element is left out, and reading such XML leaves the property Nothing.
    ''' </summary>
    Public Property softwarePackageMask() As SoftwarePackageMask
        Get
            Return Me.softwarePackageMaskField
        End Get
        Set
            Me.softwarePackageMaskField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Since elements follow declaration order, this is written last. Adding new properties after
    ''' it, rather than between existing ones, keeps the existing element order intact.
    ''' </summary>
    Public Property format() As PackageFormat
        Get
            Return Me.formatField
        End Get
        Set
            Me.formatField = value
        End Set
    End Property
End Class
