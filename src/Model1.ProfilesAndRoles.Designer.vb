Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="aspnetdbModel", Name:="aspnet_PersonalizationPerUser"), _
 Serializable(), _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)> _
Public Class aspnet_PersonalizationPerUser
    Inherits EntityObject
    
    '''<summary>
    '''Create a new aspnet_PersonalizationPerUser object.
    '''</summary>
    '''<param name="id">Initial value of the Id property.</param>
    '''<param name="pageSettings">Initial value of the PageSettings property.</param>
    '''<param name="lastUpdatedDate">Initial value of the LastUpdatedDate property.</param>
    Public Shared Function Createaspnet_PersonalizationPerUser(ByVal id As Global.System.Guid, ByVal pageSettings() As Byte, ByVal lastUpdatedDate As Global.System.DateTime) As aspnet_PersonalizationPerUser
        Dim aspnet_PersonalizationPerUser As New aspnet_PersonalizationPerUser()
        aspnet_PersonalizationPerUser.Id = id
        aspnet_PersonalizationPerUser.PageSettings = pageSettings
        aspnet_PersonalizationPerUser.LastUpdatedDate = lastUpdatedDate
        Return aspnet_PersonalizationPerUser
    End Function
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Id() As Global.System.Guid
        Get
            Return Me._Id
        End Get
        Set
            If (Me._Id <> value) Then
                Me.ReportPropertyChanging("Id")
                Me._Id = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("Id")
            End If
        End Set
    End Property
    Private _Id As Global.System.Guid
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PathId() As Global.System.Nullable(Of Global.System.Guid)
        Get
            Return Me._PathId
        End Get
        Set
            Me.ReportPropertyChanging("PathId")
            Me._PathId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PathId")
        End Set
    End Property
    Private _PathId As Global.System.Nullable(Of Global.System.Guid)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UserId() As Global.System.Nullable(Of Global.System.Guid)
        Get
            Return Me._UserId
        End Get
        Set
            Me.ReportPropertyChanging("UserId")
            Me._UserId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserId")
        End Set
    End Property
    Private _UserId As Global.System.Nullable(Of Global.System.Guid)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PageSettings() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._PageSettings)
        End Get
        Set
            Me.ReportPropertyChanging("PageSettings")
            Me._PageSettings = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("PageSettings")
        End Set
    End Property
    Private _PageSettings() As Byte
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LastUpdatedDate() As Global.System.DateTime
        Get
            Return Me._LastUpdatedDate
        End Get
        Set
            Me.ReportPropertyChanging("LastUpdatedDate")
            Me._LastUpdatedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastUpdatedDate")
        End Set
    End Property
    Private _LastUpdatedDate As Global.System.DateTime
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("aspnetdbModel", "FK__aspnet_Pe__PathI__68487DD7", "aspnet_Paths"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property aspnet_Paths() As aspnet_Paths
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Paths)("aspnetdbModel.FK__aspnet_Pe__PathI__68487DD7", "aspnet_Paths").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Paths)("aspnetdbModel.FK__aspnet_Pe__PathI__68487DD7", "aspnet_Paths").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property aspnet_PathsReference() As EntityReference(Of aspnet_Paths)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Paths)("aspnetdbModel.FK__aspnet_Pe__PathI__68487DD7", "aspnet_Paths")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of aspnet_Paths)("aspnetdbModel.FK__aspnet_Pe__PathI__68487DD7", "aspnet_Paths", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("aspnetdbModel", "FK__aspnet_Pe__UserI__693CA210", "aspnet_Users"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property aspnet_Users() As aspnet_Users
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Users)("aspnetdbModel.FK__aspnet_Pe__UserI__693CA210", "aspnet_Users").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Users)("aspnetdbModel.FK__aspnet_Pe__UserI__693CA210", "aspnet_Users").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property aspnet_UsersReference() As EntityReference(Of aspnet_Users)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Users)("aspnetdbModel.FK__aspnet_Pe__UserI__693CA210", "aspnet_Users")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of aspnet_Users)("aspnetdbModel.FK__aspnet_Pe__UserI__693CA210", "aspnet_Users", value)
            End If
        End Set
    End Property
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="aspnetdbModel", Name:="aspnet_Profile"), _
 Serializable(), _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)> _
Public Class aspnet_Profile
    Inherits EntityObject
    
    '''<summary>
    '''Create a new aspnet_Profile object.
    '''</summary>
    '''<param name="userId">Initial value of the UserId property.</param>
    '''<param name="propertyNames">Initial value of the PropertyNames property.</param>
    '''<param name="propertyValuesString">Initial value of the PropertyValuesString property.</param>
    '''<param name="propertyValuesBinary">Initial value of the PropertyValuesBinary property.</param>
    '''<param name="lastUpdatedDate">Initial value of the LastUpdatedDate property.</param>
    Public Shared Function Createaspnet_Profile(ByVal userId As Global.System.Guid, ByVal propertyNames As String, ByVal propertyValuesString As String, ByVal propertyValuesBinary() As Byte, ByVal lastUpdatedDate As Global.System.DateTime) As aspnet_Profile
        Dim aspnet_Profile As New aspnet_Profile()
        aspnet_Profile.UserId = userId
        aspnet_Profile.PropertyNames = propertyNames
        aspnet_Profile.PropertyValuesString = propertyValuesString
        aspnet_Profile.PropertyValuesBinary = propertyValuesBinary
        aspnet_Profile.LastUpdatedDate = lastUpdatedDate
        Return aspnet_Profile
    End Function
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property UserId() As Global.System.Guid
        Get
            Return Me._UserId
        End Get
        Set
            If (Me._UserId <> value) Then
                Me.ReportPropertyChanging("UserId")
                Me._UserId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("UserId")
            End If
        End Set
    End Property
    Private _UserId As Global.System.Guid
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PropertyNames() As String
        Get
            Return Me._PropertyNames
        End Get
        Set
            Me.ReportPropertyChanging("PropertyNames")
            Me._PropertyNames = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("PropertyNames")
        End Set
    End Property
    Private _PropertyNames As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PropertyValuesString() As String
        Get
            Return Me._PropertyValuesString
        End Get
        Set
            Me.ReportPropertyChanging("PropertyValuesString")
            Me._PropertyValuesString = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("PropertyValuesString")
        End Set
    End Property
    Private _PropertyValuesString As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PropertyValuesBinary() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._PropertyValuesBinary)
        End Get
        Set
            Me.ReportPropertyChanging("PropertyValuesBinary")
            Me._PropertyValuesBinary = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("PropertyValuesBinary")
        End Set
    End Property
    Private _PropertyValuesBinary() As Byte
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LastUpdatedDate() As Global.System.DateTime
        Get
            Return Me._LastUpdatedDate
        End Get
        Set
            Me.ReportPropertyChanging("LastUpdatedDate")
            Me._LastUpdatedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastUpdatedDate")
        End Set
    End Property
    Private _LastUpdatedDate As Global.System.DateTime
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("aspnetdbModel", "FK__aspnet_Pr__UserI__38996AB5", "aspnet_Users"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property aspnet_Users() As aspnet_Users
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Users)("aspnetdbModel.FK__aspnet_Pr__UserI__38996AB5", "aspnet_Users").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Users)("aspnetdbModel.FK__aspnet_Pr__UserI__38996AB5", "aspnet_Users").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property aspnet_UsersReference() As EntityReference(Of aspnet_Users)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Users)("aspnetdbModel.FK__aspnet_Pr__UserI__38996AB5", "aspnet_Users")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of aspnet_Users)("aspnetdbModel.FK__aspnet_Pr__UserI__38996AB5", "aspnet_Users", value)
            End If
        End Set
    End Property
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="aspnetdbModel", Name:="aspnet_Roles"), _
 Serializable(), _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)> _
Public Class aspnet_Roles
    Inherits EntityObject
    
    '''<summary>
    '''Create a new aspnet_Roles object.
    '''</summary>
    '''<param name="applicationId">Initial value of the ApplicationId property.</param>
    '''<param name="roleId">Initial value of the RoleId property.</param>
    '''<param name="roleName">Initial value of the RoleName property.</param>
    '''<param name="loweredRoleName">Initial value of the LoweredRoleName property.</param>
    Public Shared Function Createaspnet_Roles(ByVal applicationId As Global.System.Guid, ByVal roleId As Global.System.Guid, ByVal roleName As String, ByVal loweredRoleName As String) As aspnet_Roles
        Dim aspnet_Roles As New aspnet_Roles()
        aspnet_Roles.ApplicationId = applicationId
        aspnet_Roles.RoleId = roleId
        aspnet_Roles.RoleName = roleName
        aspnet_Roles.LoweredRoleName = loweredRoleName
        Return aspnet_Roles
    End Function
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ApplicationId() As Global.System.Guid
        Get
            Return Me._ApplicationId
        End Get
        Set
            Me.ReportPropertyChanging("ApplicationId")
            Me._ApplicationId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ApplicationId")
        End Set
    End Property
    Private _ApplicationId As Global.System.Guid
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property RoleId() As Global.System.Guid
        Get
            Return Me._RoleId
        End Get
        Set
            If (Me._RoleId <> value) Then
                Me.ReportPropertyChanging("RoleId")
                Me._RoleId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("RoleId")
            End If
        End Set
    End Property
    Private _RoleId As Global.System.Guid
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property RoleName() As String
        Get
            Return Me._RoleName
        End Get
        Set
            Me.ReportPropertyChanging("RoleName")
            Me._RoleName = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("RoleName")
        End Set
    End Property
    Private _RoleName As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LoweredRoleName() As String
        Get
            Return Me._LoweredRoleName
        End Get
        Set
            Me.ReportPropertyChanging("LoweredRoleName")
            Me._LoweredRoleName = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("LoweredRoleName")
        End Set
    End Property
    Private _LoweredRoleName As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set
            Me.ReportPropertyChanging("Description")
            Me._Description = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("aspnetdbModel", "FK__aspnet_Ro__Appli__440B1D61", "aspnet_Applications"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property aspnet_Applications() As aspnet_Applications
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Applications)("aspnetdbModel.FK__aspnet_Ro__Appli__440B1D61", "aspnet_Applications").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Applications)("aspnetdbModel.FK__aspnet_Ro__Appli__440B1D61", "aspnet_Applications").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property aspnet_ApplicationsReference() As EntityReference(Of aspnet_Applications)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Applications)("aspnetdbModel.FK__aspnet_Ro__Appli__440B1D61", "aspnet_Applications")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of aspnet_Applications)("aspnetdbModel.FK__aspnet_Ro__Appli__440B1D61", "aspnet_Applications", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("aspnetdbModel", "aspnet_UsersInRoles", "aspnet_Users"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property aspnet_Users() As EntityCollection(Of aspnet_Users)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of aspnet_Users)("aspnetdbModel.aspnet_UsersInRoles", "aspnet_Users")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of aspnet_Users)("aspnetdbModel.aspnet_UsersInRoles", "aspnet_Users", value)
            End If
        End Set
    End Property
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="aspnetdbModel", Name:="aspnet_SchemaVersions"), _
 Serializable(), _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)> _
Public Class aspnet_SchemaVersions
    Inherits EntityObject
    
    '''<summary>
    '''Create a new aspnet_SchemaVersions object.
    '''</summary>
    '''<param name="feature">Initial value of the Feature property.</param>
    '''<param name="compatibleSchemaVersion">Initial value of the CompatibleSchemaVersion property.</param>
    '''<param name="isCurrentVersion">Initial value of the IsCurrentVersion property.</param>
    Public Shared Function Createaspnet_SchemaVersions(ByVal feature As String, ByVal compatibleSchemaVersion As String, ByVal isCurrentVersion As Boolean) As aspnet_SchemaVersions
        Dim aspnet_SchemaVersions As New aspnet_SchemaVersions()
        aspnet_SchemaVersions.Feature = feature
        aspnet_SchemaVersions.CompatibleSchemaVersion = compatibleSchemaVersion
        aspnet_SchemaVersions.IsCurrentVersion = isCurrentVersion
        Return aspnet_SchemaVersions
    End Function
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Feature() As String
        Get
            Return Me._Feature
        End Get
        Set
            If (Me._Feature <> value) Then
                Me.ReportPropertyChanging("Feature")
                Me._Feature = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("Feature")
            End If
        End Set
    End Property
    Private _Feature As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CompatibleSchemaVersion() As String
        Get
            Return Me._CompatibleSchemaVersion
        End Get
        Set
            If (Me._CompatibleSchemaVersion <> value) Then
                Me.ReportPropertyChanging("CompatibleSchemaVersion")
                Me._CompatibleSchemaVersion = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("CompatibleSchemaVersion")
            End If
        End Set
    End Property
    Private _CompatibleSchemaVersion As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IsCurrentVersion() As Boolean
        Get
            Return Me._IsCurrentVersion
        End Get
        Set
            Me.ReportPropertyChanging("IsCurrentVersion")
            Me._IsCurrentVersion = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IsCurrentVersion")
        End Set
    End Property
    Private _IsCurrentVersion As Boolean
    
End Class
