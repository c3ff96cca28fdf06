Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Request data for changing a package procedure. Each setting is paired with a ...Supplied Boolean
''' that is sent as its own element. XmlSerializer treats only a ...Specified suffix or a
''' ShouldSerialize method as a presence switch. So both members are always serialized, and the
''' value is written even when its Supplied flag is False. The flag is data for the service, not a
''' serializer switch.
''' </summary>
<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")> _
Public Class SetSoftwarePackageProcedureProperties2
    
    ''' <summary>
    ''' Supplied fields default to False, so a new instance marks every setting as not supplied
    ''' until each flag is set.
    ''' </summary>
    Private softwarePackageProcedureIdField As String
    
    Private softwarePackageProcedureIdSuppliedField As Boolean
    
    Private softwarePackageProcedureNameField As String
    
    Private softwarePackageProcedureNameSuppliedField As Boolean
    
    Private softwarePackageProcedureTaskField As SoftwarePackageProcedureTask
    
    Private softwarePackageProcedureTaskSuppliedField As Boolean
    
    Private softwarePackageProcedureTypeField As SoftwarePackageProcedureType
    
    Private softwarePackageProcedureTypeSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    Private userSelectableField As Boolean
    
    Private userSelectableSuppliedField As Boolean
    
    Private externalProcedureField As Boolean
    
    Private externalProcedureSuppliedField As Boolean
    
    Private operatingSystemTypeField As Long
    
    Private operatingSystemTypeSuppliedField As Boolean
    
    Private subPathField As String
    
    Private subPathSuppliedField As Boolean
    
    Private procToRunField As String
    
    Private procToRunSuppliedField As Boolean
    
    Private parametersField As String
    
    Private parametersSuppliedField As Boolean
    
    Private softwarePackageVolumeIdField As String
    
    Private softwarePackageVolumeIdSuppliedField As Boolean
    
    Private operationMaskField As SoftwarePackageProcedureOperationMask2
    
    Private operationMaskSuppliedField As Boolean
    
    Private bootBeforeMaskField As SoftwarePackageProcedureBootMask2
    
    Private bootBeforeMaskSuppliedField As Boolean
    
    Private bootAfterMaskField As SoftwarePackageProcedureBootMask2
    
    Private bootAfterMaskSuppliedField As Boolean
    
    Private dependancyQueryIdField As String
    
    Private dependancyQueryIdSuppliedField As Boolean
    
    Private managementTypeMaskField As SoftwarePackageProcedureManagementTypeMask
    
    Private managementTypeMaskSuppliedField As Boolean
    
    ''' <summary>
    ''' Assigning a value leaves its Supplied flag unchanged. Set softwarePackageProcedureIdSupplied
    ''' as a separate step.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property softwarePackageProcedureId() As String
        Get
            Return Me.softwarePackageProcedureIdField
        End Get
        Set
            Me.softwarePackageProcedureIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name comes from the property name, so renaming this property or any other
    ''' property here changes the message the service receives, not just the code that uses it.
    ''' </summary>
    Public Property softwarePackageProcedureIdSupplied() As Boolean
        Get
            Return Me.softwarePackageProcedureIdSuppliedField
        End Get
        Set
            Me.softwarePackageProcedureIdSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' With IsNullable true, a Nothing value is written as an element marked xsi:nil, while an
    ''' empty string is written as an empty element. The service therefore receives two different
    ''' inputs for the two cases.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property softwarePackageProcedureName() As String
        Get
            Return Me.softwarePackageProcedureNameField
        End Get
        Set
            Me.softwarePackageProcedureNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like every Supplied flag here, this is a plain Boolean with no ShouldSerialize or
    ''' ...Specified partner, so it is written as true or false in every message.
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
    ''' This property has no XmlElementAttribute, so its element takes the property name and the
    ''' serializer's default handling for whatever type SoftwarePackageProcedureTask is.
    ''' </summary>
    Public Property softwarePackageProcedureTask() As SoftwarePackageProcedureTask
        Get
            Return Me.softwarePackageProcedureTaskField
        End Get
        Set
            Me.softwarePackageProcedureTaskField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Leaving this False still sends whatever softwarePackageProcedureTask holds, so a leftover
    ''' value from an earlier use of the instance goes out alongside a false flag.
    ''' </summary>
    Public Property softwarePackageProcedureTaskSupplied() As Boolean
        Get
            Return Me.softwarePackageProcedureTaskSuppliedField
        End Get
        Set
            Me.softwarePackageProcedureTaskSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The type is not constrained here beyond the declared SoftwarePackageProcedureType, and no
    ''' check ties it to softwarePackageProcedureTask.
    ''' </summary>
    Public Property softwarePackageProcedureType() As SoftwarePackageProcedureType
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
    ''' Example: comment set to an empty string with commentSupplied True sends an empty comment
    ''' element and true. Comment left Nothing with commentSupplied True sends comment as xsi:nil
    ''' and true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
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
    ''' A Boolean has no nil form, so an untouched userSelectable goes out as false. Only
    ''' userSelectableSupplied tells the service whether that false was meant.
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
    ''' Each Boolean pair carries two independent bits on the wire. For example, value False with
    ''' Supplied True is a different message from value False with Supplied False.
    ''' </summary>
    Public Property externalProcedure() As Boolean
        Get
            Return Me.externalProcedureField
        End Get
        Set
            Me.externalProcedureField = value
        End Set
    End Property
    
    Public Property externalProcedureSupplied() As Boolean
        Get
            Return Me.externalProcedureSuppliedField
        End Get
        Set
            Me.externalProcedureSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is a plain Long, not an enum. Nothing here limits which numbers are sent.
    ''' </summary>
    Public Property operatingSystemType() As Long
        Get
            Return Me.operatingSystemTypeField
        End Get
        Set
            Me.operatingSystemTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Example: a fresh instance sends operatingSystemType 0 and operatingSystemTypeSupplied false.
    ''' Setting only operatingSystemType to 5 sends 5 with the flag still false.
    ''' </summary>
    Public Property operatingSystemTypeSupplied() As Boolean
        Get
            Return Me.operatingSystemTypeSuppliedField
        End Get
        Set
            Me.operatingSystemTypeSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' SubPath, procToRun and parameters are stored exactly as given. Nothing here joins, quotes or
    ''' checks them; the serializer only applies normal XML text escaping.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property parameters() As String
        Get
            Return Me.parametersField
        End Get
        Set
            Me.parametersField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag covers parameters only. Supplying parameters does not mark procToRun or subPath as
    ''' supplied.
    ''' </summary>
    Public Property parametersSupplied() As Boolean
        Get
            Return Me.parametersSuppliedField
        End Get
        Set
            Me.parametersSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The identifier is an unchecked string. Nothing, empty and any other text each pass through
    ''' unchanged, with IsNullable deciding how Nothing appears.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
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
    ''' SoftwarePackageProcedureOperationMask2 is a class with no IsNullable. If it is left Nothing,
    ''' this element is omitted entirely, while operationMaskSupplied is still sent.
    ''' </summary>
    Public Property operationMask() As SoftwarePackageProcedureOperationMask2
        Get
            Return Me.operationMaskField
        End Get
        Set
            Me.operationMaskField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this True without assigning operationMask sends a true flag with no operationMask
    ''' element. Setting operationMask without this flag sends the full mask with a false flag.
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
    ''' If SoftwarePackageProcedureBootMask2 is a class, giving bootBeforeMask and bootAfterMask the
    ''' same instance makes a change through one visible through the other.
    ''' </summary>
    Public Property bootBeforeMask() As SoftwarePackageProcedureBootMask2
        Get
            Return Me.bootBeforeMaskField
        End Get
        Set
            Me.bootBeforeMaskField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The before and after masks have separate flags. Supplying one leaves the other reported as
    ''' not supplied.
    ''' </summary>
    Public Property bootBeforeMaskSupplied() As Boolean
        Get
            Return Me.bootBeforeMaskSuppliedField
        End Get
        Set
            Me.bootBeforeMaskSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assign a separate instance here from bootBeforeMask when the two should differ, since the
    ''' property stores the reference it is given.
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
    ''' A Nothing value is sent as xsi:nil. dependancyQueryIdSupplied is sent alongside it
    ''' regardless.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property dependancyQueryId() As String
        Get
            Return Me.dependancyQueryIdField
        End Get
        Set
            Me.dependancyQueryIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag does not depend on dependancyQueryId, so True with Nothing sends a nil value marked
    ''' as supplied.
    ''' </summary>
    Public Property dependancyQueryIdSupplied() As Boolean
        Get
            Return Me.dependancyQueryIdSuppliedField
        End Get
        Set
            Me.dependancyQueryIdSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like the task and type properties, this has no XmlElementAttribute, so its element follows
    ''' the serializer's defaults for SoftwarePackageProcedureManagementTypeMask.
    ''' </summary>
    Public Property managementTypeMask() As SoftwarePackageProcedureManagementTypeMask
        Get
            Return Me.managementTypeMaskField
        End Get
        Set
            Me.managementTypeMaskField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last pair in the class. A new setting added after it needs both a value property
    ''' and its own Supplied property to match the rest of the request.
    ''' </summary>
    Public Property managementTypeMaskSupplied() As Boolean
        Get
            Return Me.managementTypeMaskSuppliedField
        End Get
        Set
            Me.managementTypeMaskSuppliedField = value
        End Set
    End Property
End Class
