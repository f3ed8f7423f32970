Imports System.Data.Entity.Core.Objects

<Assembly: Global.System.Data.Entity.Core.Objects.DataClasses.EdmSchemaAttribute()>
#Region "EDM Relationship Metadata"

<Assembly: Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("aspnetdbModel", "FK__aspnet_Us__Appli__0DAF0CB0", "aspnet_Applications", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, GetType(aspnet_Applications), "aspnet_Users", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(aspnet_Users), True)>
<Assembly: Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("aspnetdbModel", "FK__aspnet_Me__Appli__21B6055D", "aspnet_Applications", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, GetType(aspnet_Applications), "aspnet_Membership", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(aspnet_Membership), True)>
<Assembly: Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("aspnetdbModel", "FK__aspnet_Me__UserI__22AA2996", "aspnet_Users", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, GetType(aspnet_Users), "aspnet_Membership", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(aspnet_Membership), True)>
<Assembly: Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("aspnetdbModel", "FK__aspnet_Pa__Appli__5AEE82B9", "aspnet_Applications", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, GetType(aspnet_Applications), "aspnet_Paths", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(aspnet_Paths), True)>
<Assembly: Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("aspnetdbModel", "FK__aspnet_Pe__PathI__628FA481", "aspnet_Paths", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, GetType(aspnet_Paths), "aspnet_PersonalizationAllUsers", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(aspnet_PersonalizationAllUsers), True)>
<Assembly: Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("aspnetdbModel", "FK__aspnet_Pe__PathI__68487DD7", "aspnet_Paths", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(aspnet_Paths), "aspnet_PersonalizationPerUser", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(aspnet_PersonalizationPerUser), True)>
<Assembly: Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("aspnetdbModel", "FK__aspnet_Pe__UserI__693CA210", "aspnet_Users", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(aspnet_Users), "aspnet_PersonalizationPerUser", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(aspnet_PersonalizationPerUser), True)>
<Assembly: Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("aspnetdbModel", "FK__aspnet_Pr__UserI__38996AB5", "aspnet_Users", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, GetType(aspnet_Users), "aspnet_Profile", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(aspnet_Profile), True)>
<Assembly: Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("aspnetdbModel", "FK__aspnet_Ro__Appli__440B1D61", "aspnet_Applications", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, GetType(aspnet_Applications), "aspnet_Roles", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(aspnet_Roles), True)>
<Assembly: Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("aspnetdbModel", "aspnet_UsersInRoles", "aspnet_Roles", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(aspnet_Roles), "aspnet_Users", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(aspnet_Users))>

#End Region

Partial Public Class database
    Inherits System.Data.Entity.Core.Objects.ObjectContext
    '''<summary>
    '''Initializes a new database object using the connection string found in the 'database' section of the application configuration file.
    '''</summary>
    Public Sub New()
        MyBase.New("name=database", "database")
        Me.ContextOptions.LazyLoadingEnabled = true
        OnContextCreated
    End Sub

    '''<summary>
    '''Initialize a new database object.
    '''</summary>
    Public Sub New(ByVal connectionString As String)
        MyBase.New(connectionString, "database")
        Me.ContextOptions.LazyLoadingEnabled = true
        OnContextCreated
    End Sub

    '''<summary>
    '''Initialize a new database object.
    '''</summary>
    Public Sub New(ByVal connection As System.Data.Entity.Core.EntityClient.EntityConnection)
        MyBase.New(connection, "database")
        Me.ContextOptions.LazyLoadingEnabled = true
        OnContextCreated
    End Sub

    Partial Private Sub OnContextCreated()
    End Sub


#Region "ObjectSet Properties"

    Public ReadOnly Property aspnet_Applications() As ObjectSet(Of aspnet_Applications)
        Get
            If (Me._aspnet_Applications Is Nothing) Then
                Me._aspnet_Applications = MyBase.CreateObjectSet(Of aspnet_Applications)("aspnet_Applications")
            End If
            Return Me._aspnet_Applications
        End Get
    End Property
    Private _aspnet_Applications As ObjectSet(Of aspnet_Applications)

    Public ReadOnly Property aspnet_Membership() As ObjectSet(Of aspnet_Membership)
        Get
            If (Me._aspnet_Membership Is Nothing) Then
                Me._aspnet_Membership = MyBase.CreateObjectSet(Of aspnet_Membership)("aspnet_Membership")
            End If
            Return Me._aspnet_Membership
        End Get
    End Property
    Private _aspnet_Membership As ObjectSet(Of aspnet_Membership)

    Public ReadOnly Property aspnet_Paths() As ObjectSet(Of aspnet_Paths)
        Get
            If (Me._aspnet_Paths Is Nothing) Then
                Me._aspnet_Paths = MyBase.CreateObjectSet(Of aspnet_Paths)("aspnet_Paths")
            End If
            Return Me._aspnet_Paths
        End Get
    End Property
    Private _aspnet_Paths As ObjectSet(Of aspnet_Paths)

    Public ReadOnly Property aspnet_PersonalizationAllUsers() As ObjectSet(Of aspnet_PersonalizationAllUsers)
        Get
            If (Me._aspnet_PersonalizationAllUsers Is Nothing) Then
                Me._aspnet_PersonalizationAllUsers = MyBase.CreateObjectSet(Of aspnet_PersonalizationAllUsers)("aspnet_PersonalizationAllUsers")
            End If
            Return Me._aspnet_PersonalizationAllUsers
        End Get
    End Property
    Private _aspnet_PersonalizationAllUsers As ObjectSet(Of aspnet_PersonalizationAllUsers)

    Public ReadOnly Property aspnet_PersonalizationPerUser() As ObjectSet(Of aspnet_PersonalizationPerUser)
        Get
            If (Me._aspnet_PersonalizationPerUser Is Nothing) Then
                Me._aspnet_PersonalizationPerUser = MyBase.CreateObjectSet(Of aspnet_PersonalizationPerUser)("aspnet_PersonalizationPerUser")
            End If
            Return Me._aspnet_PersonalizationPerUser
        End Get
    End Property
    Private _aspnet_PersonalizationPerUser As ObjectSet(Of aspnet_PersonalizationPerUser)

    Public ReadOnly Property aspnet_Profile() As ObjectSet(Of aspnet_Profile)
        Get
            If (Me._aspnet_Profile Is Nothing) Then
                Me._aspnet_Profile = MyBase.CreateObjectSet(Of aspnet_Profile)("aspnet_Profile")
            End If
            Return Me._aspnet_Profile
        End Get
    End Property
    Private _aspnet_Profile As ObjectSet(Of aspnet_Profile)

    Public ReadOnly Property aspnet_Roles() As ObjectSet(Of aspnet_Roles)
        Get
            If (Me._aspnet_Roles Is Nothing) Then
                Me._aspnet_Roles = MyBase.CreateObjectSet(Of aspnet_Roles)("aspnet_Roles")
            End If
            Return Me._aspnet_Roles
        End Get
    End Property
    Private _aspnet_Roles As ObjectSet(Of aspnet_Roles)

    Public ReadOnly Property aspnet_SchemaVersions() As ObjectSet(Of aspnet_SchemaVersions)
        Get
            If (Me._aspnet_SchemaVersions Is Nothing) Then
                Me._aspnet_SchemaVersions = MyBase.CreateObjectSet(Of aspnet_SchemaVersions)("aspnet_SchemaVersions")
            End If
            Return Me._aspnet_SchemaVersions
        End Get
    End Property
    Private _aspnet_SchemaVersions As ObjectSet(Of aspnet_SchemaVersions)

    Public ReadOnly Property aspnet_Users() As ObjectSet(Of aspnet_Users)
        Get
            If (Me._aspnet_Users Is Nothing) Then
                Me._aspnet_Users = MyBase.CreateObjectSet(Of aspnet_Users)("aspnet_Users")
            End If
            Return Me._aspnet_Users
        End Get
    End Property
    Private _aspnet_Users As ObjectSet(Of aspnet_Users)

    Public ReadOnly Property aspnet_WebEvent_Events() As ObjectSet(Of aspnet_WebEvent_Events)
        Get
            If (Me._aspnet_WebEvent_Events Is Nothing) Then
                Me._aspnet_WebEvent_Events = MyBase.CreateObjectSet(Of aspnet_WebEvent_Events)("aspnet_WebEvent_Events")
            End If
            Return Me._aspnet_WebEvent_Events
        End Get
    End Property
    Private _aspnet_WebEvent_Events As ObjectSet(Of aspnet_WebEvent_Events)

    Public ReadOnly Property vw_aspnet_Applications() As ObjectSet(Of vw_aspnet_Applications)
        Get
            If (Me._vw_aspnet_Applications Is Nothing) Then
                Me._vw_aspnet_Applications = MyBase.CreateObjectSet(Of vw_aspnet_Applications)("vw_aspnet_Applications")
            End If
            Return Me._vw_aspnet_Applications
        End Get
    End Property
    Private _vw_aspnet_Applications As ObjectSet(Of vw_aspnet_Applications)

    Public ReadOnly Property vw_aspnet_MembershipUsers() As ObjectSet(Of vw_aspnet_MembershipUsers)
        Get
            If (Me._vw_aspnet_MembershipUsers Is Nothing) Then
                Me._vw_aspnet_MembershipUsers = MyBase.CreateObjectSet(Of vw_aspnet_MembershipUsers)("vw_aspnet_MembershipUsers")
            End If
            Return Me._vw_aspnet_MembershipUsers
        End Get
    End Property
    Private _vw_aspnet_MembershipUsers As ObjectSet(Of vw_aspnet_MembershipUsers)

    Public ReadOnly Property vw_aspnet_Profiles() As ObjectSet(Of vw_aspnet_Profiles)
        Get
            If (Me._vw_aspnet_Profiles Is Nothing) Then
                Me._vw_aspnet_Profiles = MyBase.CreateObjectSet(Of vw_aspnet_Profiles)("vw_aspnet_Profiles")
            End If
            Return Me._vw_aspnet_Profiles
        End Get
    End Property
    Private _vw_aspnet_Profiles As ObjectSet(Of vw_aspnet_Profiles)

    Public ReadOnly Property vw_aspnet_Roles() As ObjectSet(Of vw_aspnet_Roles)
        Get
            If (Me._vw_aspnet_Roles Is Nothing) Then
                Me._vw_aspnet_Roles = MyBase.CreateObjectSet(Of vw_aspnet_Roles)("vw_aspnet_Roles")
            End If
            Return Me._vw_aspnet_Roles
        End Get
    End Property
    Private _vw_aspnet_Roles As ObjectSet(Of vw_aspnet_Roles)

    Public ReadOnly Property vw_aspnet_Users() As ObjectSet(Of vw_aspnet_Users)
        Get
            If (Me._vw_aspnet_Users Is Nothing) Then
                Me._vw_aspnet_Users = MyBase.CreateObjectSet(Of vw_aspnet_Users)("vw_aspnet_Users")
            End If
            Return Me._vw_aspnet_Users
        End Get
    End Property
    Private _vw_aspnet_Users As ObjectSet(Of vw_aspnet_Users)

    Public ReadOnly Property vw_aspnet_UsersInRoles() As ObjectSet(Of vw_aspnet_UsersInRoles)
        Get
            If (Me._vw_aspnet_UsersInRoles Is Nothing) Then
                Me._vw_aspnet_UsersInRoles = MyBase.CreateObjectSet(Of vw_aspnet_UsersInRoles)("vw_aspnet_UsersInRoles")
            End If
            Return Me._vw_aspnet_UsersInRoles
        End Get
    End Property
    Private _vw_aspnet_UsersInRoles As ObjectSet(Of vw_aspnet_UsersInRoles)

    Public ReadOnly Property vw_aspnet_WebPartState_Paths() As ObjectSet(Of vw_aspnet_WebPartState_Paths)
        Get
            If (Me._vw_aspnet_WebPartState_Paths Is Nothing) Then
                Me._vw_aspnet_WebPartState_Paths = MyBase.CreateObjectSet(Of vw_aspnet_WebPartState_Paths)("vw_aspnet_WebPartState_Paths")
            End If
            Return Me._vw_aspnet_WebPartState_Paths
        End Get
    End Property
    Private _vw_aspnet_WebPartState_Paths As ObjectSet(Of vw_aspnet_WebPartState_Paths)

    Public ReadOnly Property vw_aspnet_WebPartState_Shared() As ObjectSet(Of vw_aspnet_WebPartState_Shared)
        Get
            If (Me._vw_aspnet_WebPartState_Shared Is Nothing) Then
                Me._vw_aspnet_WebPartState_Shared = MyBase.CreateObjectSet(Of vw_aspnet_WebPartState_Shared)("vw_aspnet_WebPartState_Shared")
            End If
            Return Me._vw_aspnet_WebPartState_Shared
        End Get
    End Property
    Private _vw_aspnet_WebPartState_Shared As ObjectSet(Of vw_aspnet_WebPartState_Shared)

    Public ReadOnly Property vw_aspnet_WebPartState_User() As ObjectSet(Of vw_aspnet_WebPartState_User)
        Get
            If (Me._vw_aspnet_WebPartState_User Is Nothing) Then
                Me._vw_aspnet_WebPartState_User = MyBase.CreateObjectSet(Of vw_aspnet_WebPartState_User)("vw_aspnet_WebPartState_User")
            End If
            Return Me._vw_aspnet_WebPartState_User
        End Get
    End Property
    Private _vw_aspnet_WebPartState_User As ObjectSet(Of vw_aspnet_WebPartState_User)

#End Region

#Region "AddTo Methods"

    Public Sub AddToaspnet_Applications(ByVal aspnet_Applications As aspnet_Applications)
        Me.AddObject("aspnet_Applications", aspnet_Applications)
    End Sub

    Public Sub AddToaspnet_Membership(ByVal aspnet_Membership As aspnet_Membership)
        Me.AddObject("aspnet_Membership", aspnet_Membership)
    End Sub

    Public Sub AddToaspnet_Paths(ByVal aspnet_Paths As aspnet_Paths)
        Me.AddObject("aspnet_Paths", aspnet_Paths)
    End Sub

    Public Sub AddToaspnet_PersonalizationAllUsers(ByVal aspnet_PersonalizationAllUsers As aspnet_PersonalizationAllUsers)
        Me.AddObject("aspnet_PersonalizationAllUsers", aspnet_PersonalizationAllUsers)
    End Sub

    Public Sub AddToaspnet_PersonalizationPerUser(ByVal aspnet_PersonalizationPerUser As aspnet_PersonalizationPerUser)
        Me.AddObject("aspnet_PersonalizationPerUser", aspnet_PersonalizationPerUser)
    End Sub

    Public Sub AddToaspnet_Profile(ByVal aspnet_Profile As aspnet_Profile)
        Me.AddObject("aspnet_Profile", aspnet_Profile)
    End Sub

    Public Sub AddToaspnet_Roles(ByVal aspnet_Roles As aspnet_Roles)
        Me.AddObject("aspnet_Roles", aspnet_Roles)
    End Sub

    Public Sub AddToaspnet_SchemaVersions(ByVal aspnet_SchemaVersions As aspnet_SchemaVersions)
        Me.AddObject("aspnet_SchemaVersions", aspnet_SchemaVersions)
    End Sub

    Public Sub AddToaspnet_Users(ByVal aspnet_Users As aspnet_Users)
        Me.AddObject("aspnet_Users", aspnet_Users)
    End Sub

    Public Sub AddToaspnet_WebEvent_Events(ByVal aspnet_WebEvent_Events As aspnet_WebEvent_Events)
        Me.AddObject("aspnet_WebEvent_Events", aspnet_WebEvent_Events)
    End Sub

    Public Sub AddTovw_aspnet_Applications(ByVal vw_aspnet_Applications As vw_aspnet_Applications)
        Me.AddObject("vw_aspnet_Applications", vw_aspnet_Applications)
    End Sub

    Public Sub AddTovw_aspnet_MembershipUsers(ByVal vw_aspnet_MembershipUsers As vw_aspnet_MembershipUsers)
        Me.AddObject("vw_aspnet_MembershipUsers", vw_aspnet_MembershipUsers)
    End Sub

    Public Sub AddTovw_aspnet_Profiles(ByVal vw_aspnet_Profiles As vw_aspnet_Profiles)
        Me.AddObject("vw_aspnet_Profiles", vw_aspnet_Profiles)
    End Sub

    Public Sub AddTovw_aspnet_Roles(ByVal vw_aspnet_Roles As vw_aspnet_Roles)
        Me.AddObject("vw_aspnet_Roles", vw_aspnet_Roles)
    End Sub

    Public Sub AddTovw_aspnet_Users(ByVal vw_aspnet_Users As vw_aspnet_Users)
        Me.AddObject("vw_aspnet_Users", vw_aspnet_Users)
    End Sub

    Public Sub AddTovw_aspnet_UsersInRoles(ByVal vw_aspnet_UsersInRoles As vw_aspnet_UsersInRoles)
        Me.AddObject("vw_aspnet_UsersInRoles", vw_aspnet_UsersInRoles)
    End Sub

    Public Sub AddTovw_aspnet_WebPartState_Paths(ByVal vw_aspnet_WebPartState_Paths As vw_aspnet_WebPartState_Paths)
        Me.AddObject("vw_aspnet_WebPartState_Paths", vw_aspnet_WebPartState_Paths)
    End Sub

    Public Sub AddTovw_aspnet_WebPartState_Shared(ByVal vw_aspnet_WebPartState_Shared As vw_aspnet_WebPartState_Shared)
        Me.AddObject("vw_aspnet_WebPartState_Shared", vw_aspnet_WebPartState_Shared)
    End Sub

    Public Sub AddTovw_aspnet_WebPartState_User(ByVal vw_aspnet_WebPartState_User As vw_aspnet_WebPartState_User)
        Me.AddObject("vw_aspnet_WebPartState_User", vw_aspnet_WebPartState_User)
    End Sub

#End Region

End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="aspnetdbModel", Name:="aspnet_Applications")>  _
Partial Public Class aspnet_Applications
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    '''<summary>
    '''Create a new aspnet_Applications object.
    '''</summary>
    '''<param name="applicationName">Initial value of the ApplicationName property.</param>
    '''<param name="loweredApplicationName">Initial value of the LoweredApplicationName property.</param>
    '''<param name="applicationId">Initial value of the ApplicationId property.</param>
    Public Shared Function Createaspnet_Applications(ByVal applicationName As String, ByVal loweredApplicationName As String, ByVal applicationId As System.Guid) As aspnet_Applications
        Dim aspnet_Applications As aspnet_Applications = New aspnet_Applications()
        aspnet_Applications.ApplicationName = applicationName
        aspnet_Applications.LoweredApplicationName = loweredApplicationName
        aspnet_Applications.ApplicationId = applicationId
        Return aspnet_Applications
    End Function

    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    Public Property ApplicationName() As String
        Get
            Return _ApplicationName
        End Get
        Set
            ReportPropertyChanging("ApplicationName")
            _ApplicationName = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("ApplicationName")
        End Set
    End Property
    Private _ApplicationName As String

    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    Public Property LoweredApplicationName() As String
        Get
            Return _LoweredApplicationName
        End Get
        Set
            ReportPropertyChanging("LoweredApplicationName")
            _LoweredApplicationName = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("LoweredApplicationName")
        End Set
    End Property
    Private _LoweredApplicationName As String

    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    Public Property ApplicationId() As System.Guid
        Get
            Return _ApplicationId
        End Get
        Set
            If (_ApplicationId <> value) Then
                ReportPropertyChanging("ApplicationId")
                _ApplicationId = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ApplicationId")
            End If
        End Set
    End Property
    Private _ApplicationId As System.Guid

    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    Public Property Description() As String
        Get
            Return _Description
        End Get
        Set
            ReportPropertyChanging("Description")
            _Description = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String

    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Xml.Serialization.XmlIgnore(),  _
     Global.System.Xml.Serialization.SoapIgnore(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("aspnetdbModel", "FK__aspnet_Me__Appli__21B6055D", "aspnet_Membership")>  _
    Public Property aspnet_Membership() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of aspnet_Membership)
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of aspnet_Membership)("aspnetdbModel.FK__aspnet_Me__Appli__21B6055D", "aspnet_Membership")
        End Get
        Set
            If (value IsNot Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of aspnet_Membership)("aspnetdbModel.FK__aspnet_Me__Appli__21B6055D", "aspnet_Membership", value)
            End If
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnore(),  _
     Global.System.Xml.Serialization.SoapIgnore(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("aspnetdbModel", "FK__aspnet_Pa__Appli__5AEE82B9", "aspnet_Paths"),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property aspnet_Paths() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of aspnet_Paths)
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of aspnet_Paths)("aspnetdbModel.FK__aspnet_Pa__Appli__5AEE82B9", "aspnet_Paths")
        End Get
        Set
            If (value IsNot Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of aspnet_Paths)("aspnetdbModel.FK__aspnet_Pa__Appli__5AEE82B9", "aspnet_Paths", value)
            End If
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnore(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("aspnetdbModel", "FK__aspnet_Ro__Appli__440B1D61", "aspnet_Roles"),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnore()>  _
    Public Property aspnet_Roles() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of aspnet_Roles)
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of aspnet_Roles)("aspnetdbModel.FK__aspnet_Ro__Appli__440B1D61", "aspnet_Roles")
        End Get
        Set
            If (value IsNot Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of aspnet_Roles)("aspnetdbModel.FK__aspnet_Ro__Appli__440B1D61", "aspnet_Roles", value)
            End If
        End Set
    End Property

    <Global.System.Xml.Serialization.SoapIgnore(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Xml.Serialization.XmlIgnore(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("aspnetdbModel", "FK__aspnet_Us__Appli__0DAF0CB0", "aspnet_Users")>  _
    Public Property aspnet_Users() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of aspnet_Users)
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of aspnet_Users)("aspnetdbModel.FK__aspnet_Us__Appli__0DAF0CB0", "aspnet_Users")
        End Get
        Set
            If (value IsNot Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of aspnet_Users)("aspnetdbModel.FK__aspnet_Us__Appli__0DAF0CB0", "aspnet_Users", value)
            End If
        End Set
    End Property

End Class
