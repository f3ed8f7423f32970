Imports System.ComponentModel
Imports System.Data.Common
Imports System.Data.Entity.Core.Metadata.Edm
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.Runtime.Serialization


<EdmEntityTypeAttribute(NamespaceName:="aspnetdbModel", Name:="aspnet_Membership"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class aspnet_Membership
    Inherits EntityObject
    
    '''<summary>
    '''Create a new aspnet_Membership object.
    '''</summary>
    '''<param name="applicationId">Initial value of the ApplicationId property.</param>
    '''<param name="userId">Initial value of the UserId property.</param>
    '''<param name="password">Initial value of the Password property.</param>
    '''<param name="passwordFormat">Initial value of the PasswordFormat property.</param>
    '''<param name="passwordSalt">Initial value of the PasswordSalt property.</param>
    '''<param name="isApproved">Initial value of the IsApproved property.</param>
    '''<param name="isLockedOut">Initial value of the IsLockedOut property.</param>
    '''<param name="createDate">Initial value of the CreateDate property.</param>
    '''<param name="lastLoginDate">Initial value of the LastLoginDate property.</param>
    '''<param name="lastPasswordChangedDate">Initial value of the LastPasswordChangedDate property.</param>
    '''<param name="lastLockoutDate">Initial value of the LastLockoutDate property.</param>
    '''<param name="failedPasswordAttemptCount">Initial value of the FailedPasswordAttemptCount property.</param>
    '''<param name="failedPasswordAttemptWindowStart">Initial value of the FailedPasswordAttemptWindowStart property.</param>
    '''<param name="failedPasswordAnswerAttemptCount">Initial value of the FailedPasswordAnswerAttemptCount property.</param>
    '''<param name="failedPasswordAnswerAttemptWindowStart">Initial value of the FailedPasswordAnswerAttemptWindowStart property.</param>
    Public Shared Function Createaspnet_Membership(ByVal applicationId As Global.System.Guid, ByVal userId As Global.System.Guid, ByVal password As String, ByVal passwordFormat As Integer, ByVal passwordSalt As String, ByVal isApproved As Boolean, ByVal isLockedOut As Boolean, ByVal createDate As Date, ByVal lastLoginDate As Date, ByVal lastPasswordChangedDate As Date, ByVal lastLockoutDate As Date, ByVal failedPasswordAttemptCount As Integer, ByVal failedPasswordAttemptWindowStart As Date, ByVal failedPasswordAnswerAttemptCount As Integer, ByVal failedPasswordAnswerAttemptWindowStart As Date) As aspnet_Membership
        Dim aspnet_Membership As New aspnet_Membership
        aspnet_Membership.ApplicationId = applicationId
        aspnet_Membership.UserId = userId
        aspnet_Membership.Password = password
        aspnet_Membership.PasswordFormat = passwordFormat
        aspnet_Membership.PasswordSalt = passwordSalt
        aspnet_Membership.IsApproved = isApproved
        aspnet_Membership.IsLockedOut = isLockedOut
        aspnet_Membership.CreateDate = createDate
        aspnet_Membership.LastLoginDate = lastLoginDate
        aspnet_Membership.LastPasswordChangedDate = lastPasswordChangedDate
        aspnet_Membership.LastLockoutDate = lastLockoutDate
        aspnet_Membership.FailedPasswordAttemptCount = failedPasswordAttemptCount
        aspnet_Membership.FailedPasswordAttemptWindowStart = failedPasswordAttemptWindowStart
        aspnet_Membership.FailedPasswordAnswerAttemptCount = failedPasswordAnswerAttemptCount
        aspnet_Membership.FailedPasswordAnswerAttemptWindowStart = failedPasswordAnswerAttemptWindowStart
        Return aspnet_Membership
    End Function
    
    '''<summary>
    '''There are no comments for ApplicationId in the schema.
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
    '''There are no comments for UserId in the schema.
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
    '''There are no comments for Password in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Password() As String
        Get
            Return Me._Password
        End Get
        Set
            Me.ReportPropertyChanging("Password")
            Me._Password = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Password")
        End Set
    End Property
    Private _Password As String
    
    '''<summary>
    '''There are no comments for PasswordFormat in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PasswordFormat() As Integer
        Get
            Return Me._PasswordFormat
        End Get
        Set
            Me.ReportPropertyChanging("PasswordFormat")
            Me._PasswordFormat = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PasswordFormat")
        End Set
    End Property
    Private _PasswordFormat As Integer
    
    '''<summary>
    '''There are no comments for PasswordSalt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PasswordSalt() As String
        Get
            Return Me._PasswordSalt
        End Get
        Set
            Me.ReportPropertyChanging("PasswordSalt")
            Me._PasswordSalt = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("PasswordSalt")
        End Set
    End Property
    Private _PasswordSalt As String
    
    '''<summary>
    '''There are no comments for MobilePIN in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property MobilePIN() As String
        Get
            Return Me._MobilePIN
        End Get
        Set
            Me.ReportPropertyChanging("MobilePIN")
            Me._MobilePIN = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MobilePIN")
        End Set
    End Property
    Private _MobilePIN As String
    
    '''<summary>
    '''There are no comments for Email in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Email() As String
        Get
            Return Me._Email
        End Get
        Set
            Me.ReportPropertyChanging("Email")
            Me._Email = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Email")
        End Set
    End Property
    Private _Email As String
    
    '''<summary>
    '''There are no comments for LoweredEmail in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LoweredEmail() As String
        Get
            Return Me._LoweredEmail
        End Get
        Set
            Me.ReportPropertyChanging("LoweredEmail")
            Me._LoweredEmail = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("LoweredEmail")
        End Set
    End Property
    Private _LoweredEmail As String
    
    '''<summary>
    '''There are no comments for PasswordQuestion in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PasswordQuestion() As String
        Get
            Return Me._PasswordQuestion
        End Get
        Set
            Me.ReportPropertyChanging("PasswordQuestion")
            Me._PasswordQuestion = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PasswordQuestion")
        End Set
    End Property
    Private _PasswordQuestion As String
    
    '''<summary>
    '''There are no comments for PasswordAnswer in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PasswordAnswer() As String
        Get
            Return Me._PasswordAnswer
        End Get
        Set
            Me.ReportPropertyChanging("PasswordAnswer")
            Me._PasswordAnswer = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PasswordAnswer")
        End Set
    End Property
    Private _PasswordAnswer As String
    
    '''<summary>
    '''There are no comments for IsApproved in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IsApproved() As Boolean
        Get
            Return Me._IsApproved
        End Get
        Set
            Me.ReportPropertyChanging("IsApproved")
            Me._IsApproved = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IsApproved")
        End Set
    End Property
    Private _IsApproved As Boolean
    
    '''<summary>
    '''There are no comments for IsLockedOut in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IsLockedOut() As Boolean
        Get
            Return Me._IsLockedOut
        End Get
        Set
            Me.ReportPropertyChanging("IsLockedOut")
            Me._IsLockedOut = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IsLockedOut")
        End Set
    End Property
    Private _IsLockedOut As Boolean
    
    '''<summary>
    '''There are no comments for CreateDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CreateDate() As Date
        Get
            Return Me._CreateDate
        End Get
        Set
            Me.ReportPropertyChanging("CreateDate")
            Me._CreateDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CreateDate")
        End Set
    End Property
    Private _CreateDate As Date
    
    '''<summary>
    '''There are no comments for LastLoginDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LastLoginDate() As Date
        Get
            Return Me._LastLoginDate
        End Get
        Set
            Me.ReportPropertyChanging("LastLoginDate")
            Me._LastLoginDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastLoginDate")
        End Set
    End Property
    Private _LastLoginDate As Date
    
    '''<summary>
    '''There are no comments for LastPasswordChangedDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LastPasswordChangedDate() As Date
        Get
            Return Me._LastPasswordChangedDate
        End Get
        Set
            Me.ReportPropertyChanging("LastPasswordChangedDate")
            Me._LastPasswordChangedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastPasswordChangedDate")
        End Set
    End Property
    Private _LastPasswordChangedDate As Date
    
    '''<summary>
    '''There are no comments for LastLockoutDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LastLockoutDate() As Date
        Get
            Return Me._LastLockoutDate
        End Get
        Set
            Me.ReportPropertyChanging("LastLockoutDate")
            Me._LastLockoutDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastLockoutDate")
        End Set
    End Property
    Private _LastLockoutDate As Date
    
    '''<summary>
    '''There are no comments for FailedPasswordAttemptCount in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FailedPasswordAttemptCount() As Integer
        Get
            Return Me._FailedPasswordAttemptCount
        End Get
        Set
            Me.ReportPropertyChanging("FailedPasswordAttemptCount")
            Me._FailedPasswordAttemptCount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FailedPasswordAttemptCount")
        End Set
    End Property
    Private _FailedPasswordAttemptCount As Integer
    
    '''<summary>
    '''There are no comments for FailedPasswordAttemptWindowStart in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FailedPasswordAttemptWindowStart() As Date
        Get
            Return Me._FailedPasswordAttemptWindowStart
        End Get
        Set
            Me.ReportPropertyChanging("FailedPasswordAttemptWindowStart")
            Me._FailedPasswordAttemptWindowStart = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FailedPasswordAttemptWindowStart")
        End Set
    End Property
    Private _FailedPasswordAttemptWindowStart As Date
    
    '''<summary>
    '''There are no comments for FailedPasswordAnswerAttemptCount in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FailedPasswordAnswerAttemptCount() As Integer
        Get
            Return Me._FailedPasswordAnswerAttemptCount
        End Get
        Set
            Me.ReportPropertyChanging("FailedPasswordAnswerAttemptCount")
            Me._FailedPasswordAnswerAttemptCount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FailedPasswordAnswerAttemptCount")
        End Set
    End Property
    Private _FailedPasswordAnswerAttemptCount As Integer
    
    '''<summary>
    '''There are no comments for FailedPasswordAnswerAttemptWindowStart in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FailedPasswordAnswerAttemptWindowStart() As Date
        Get
            Return Me._FailedPasswordAnswerAttemptWindowStart
        End Get
        Set
            Me.ReportPropertyChanging("FailedPasswordAnswerAttemptWindowStart")
            Me._FailedPasswordAnswerAttemptWindowStart = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FailedPasswordAnswerAttemptWindowStart")
        End Set
    End Property
    Private _FailedPasswordAnswerAttemptWindowStart As Date
    
    '''<summary>
    '''There are no comments for Comment in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Comment() As String
        Get
            Return Me._Comment
        End Get
        Set
            Me.ReportPropertyChanging("Comment")
            Me._Comment = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Comment")
        End Set
    End Property
    Private _Comment As String
    
    '''<summary>
    '''There are no comments for aspnet_Applications in the schema.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("aspnetdbModel", "FK__aspnet_Me__Appli__21B6055D", "aspnet_Applications"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property aspnet_Applications() As aspnet_Applications
        Get
            Return CType(CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Applications)("aspnetdbModel.FK__aspnet_Me__Appli__21B6055D", "aspnet_Applications").Value, aspnet_Applications)
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Applications)("aspnetdbModel.FK__aspnet_Me__Appli__21B6055D", "aspnet_Applications").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property aspnet_ApplicationsReference() As EntityReference(Of aspnet_Applications)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Applications)("aspnetdbModel.FK__aspnet_Me__Appli__21B6055D", "aspnet_Applications")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of aspnet_Applications)("aspnetdbModel.FK__aspnet_Me__Appli__21B6055D", "aspnet_Applications", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for aspnet_Users in the schema.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("aspnetdbModel", "FK__aspnet_Me__UserI__22AA2996", "aspnet_Users"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property aspnet_Users() As aspnet_Users
        Get
            Return CType(CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Users)("aspnetdbModel.FK__aspnet_Me__UserI__22AA2996", "aspnet_Users").Value, aspnet_Users)
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Users)("aspnetdbModel.FK__aspnet_Me__UserI__22AA2996", "aspnet_Users").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property aspnet_UsersReference() As EntityReference(Of aspnet_Users)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Users)("aspnetdbModel.FK__aspnet_Me__UserI__22AA2996", "aspnet_Users")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of aspnet_Users)("aspnetdbModel.FK__aspnet_Me__UserI__22AA2996", "aspnet_Users", value)
            End If
        End Set
    End Property
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="aspnetdbModel", Name:="aspnet_Paths"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class aspnet_Paths
    Inherits EntityObject
    
    '''<summary>
    '''Create a new aspnet_Paths object.
    '''</summary>
    '''<param name="applicationId">Initial value of the ApplicationId property.</param>
    '''<param name="pathId">Initial value of the PathId property.</param>
    '''<param name="path">Initial value of the Path property.</param>
    '''<param name="loweredPath">Initial value of the LoweredPath property.</param>
    Public Shared Function Createaspnet_Paths(ByVal applicationId As Global.System.Guid, ByVal pathId As Global.System.Guid, ByVal path As String, ByVal loweredPath As String) As aspnet_Paths
        Dim aspnet_Paths As New aspnet_Paths
        aspnet_Paths.ApplicationId = applicationId
        aspnet_Paths.PathId = pathId
        aspnet_Paths.Path = path
        aspnet_Paths.LoweredPath = loweredPath
        Return aspnet_Paths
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
    Public Property PathId() As Global.System.Guid
        Get
            Return Me._PathId
        End Get
        Set
            If (Me._PathId <> value) Then
                Me.ReportPropertyChanging("PathId")
                Me._PathId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("PathId")
            End If
        End Set
    End Property
    Private _PathId As Global.System.Guid
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Path() As String
        Get
            Return Me._Path
        End Get
        Set
            Me.ReportPropertyChanging("Path")
            Me._Path = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Path")
        End Set
    End Property
    Private _Path As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LoweredPath() As String
        Get
            Return Me._LoweredPath
        End Get
        Set
            Me.ReportPropertyChanging("LoweredPath")
            Me._LoweredPath = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("LoweredPath")
        End Set
    End Property
    Private _LoweredPath As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("aspnetdbModel", "FK__aspnet_Pa__Appli__5AEE82B9", "aspnet_Applications"),  _
     DataMemberAttribute(),  _
     SoapIgnoreAttribute(),  _
     XmlIgnoreAttribute()>  _
    Public Property aspnet_Applications() As aspnet_Applications
        Get
            Return CType(CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Applications)("aspnetdbModel.FK__aspnet_Pa__Appli__5AEE82B9", "aspnet_Applications").Value, aspnet_Applications)
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Applications)("aspnetdbModel.FK__aspnet_Pa__Appli__5AEE82B9", "aspnet_Applications").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property aspnet_ApplicationsReference() As EntityReference(Of aspnet_Applications)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Applications)("aspnetdbModel.FK__aspnet_Pa__Appli__5AEE82B9", "aspnet_Applications")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of aspnet_Applications)("aspnetdbModel.FK__aspnet_Pa__Appli__5AEE82B9", "aspnet_Applications", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("aspnetdbModel", "FK__aspnet_Pe__PathI__628FA481", "aspnet_PersonalizationAllUsers"),  _
     DataMemberAttribute(),  _
     SoapIgnoreAttribute(),  _
     XmlIgnoreAttribute()>  _
    Public Property aspnet_PersonalizationAllUsers() As aspnet_PersonalizationAllUsers
        Get
            Return CType(CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_PersonalizationAllUsers)("aspnetdbModel.FK__aspnet_Pe__PathI__628FA481", "aspnet_PersonalizationAllUsers").Value, aspnet_PersonalizationAllUsers)
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_PersonalizationAllUsers)("aspnetdbModel.FK__aspnet_Pe__PathI__628FA481", "aspnet_PersonalizationAllUsers").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property aspnet_PersonalizationAllUsersReference() As EntityReference(Of aspnet_PersonalizationAllUsers)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_PersonalizationAllUsers)("aspnetdbModel.FK__aspnet_Pe__PathI__628FA481", "aspnet_PersonalizationAllUsers")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of aspnet_PersonalizationAllUsers)("aspnetdbModel.FK__aspnet_Pe__PathI__628FA481", "aspnet_PersonalizationAllUsers", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("aspnetdbModel", "FK__aspnet_Pe__PathI__68487DD7", "aspnet_PersonalizationPerUser"),  _
     DataMemberAttribute(),  _
     SoapIgnoreAttribute(),  _
     XmlIgnoreAttribute()>  _
    Public Property aspnet_PersonalizationPerUser() As EntityCollection(Of aspnet_PersonalizationPerUser)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of aspnet_PersonalizationPerUser)("aspnetdbModel.FK__aspnet_Pe__PathI__68487DD7", "aspnet_PersonalizationPerUser")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of aspnet_PersonalizationPerUser)("aspnetdbModel.FK__aspnet_Pe__PathI__68487DD7", "aspnet_PersonalizationPerUser", value)
            End If
        End Set
    End Property
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="aspnetdbModel", Name:="aspnet_PersonalizationAllUsers"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class aspnet_PersonalizationAllUsers
    Inherits EntityObject
    
    '''<summary>
    '''Create a new aspnet_PersonalizationAllUsers object.
    '''</summary>
    '''<param name="pathId">Initial value of the PathId property.</param>
    '''<param name="pageSettings">Initial value of the PageSettings property.</param>
    '''<param name="lastUpdatedDate">Initial value of the LastUpdatedDate property.</param>
    Public Shared Function Createaspnet_PersonalizationAllUsers(ByVal pathId As Global.System.Guid, ByVal pageSettings() As Byte, ByVal lastUpdatedDate As Date) As aspnet_PersonalizationAllUsers
        Dim aspnet_PersonalizationAllUsers As New aspnet_PersonalizationAllUsers
        aspnet_PersonalizationAllUsers.PathId = pathId
        aspnet_PersonalizationAllUsers.PageSettings = pageSettings
        aspnet_PersonalizationAllUsers.LastUpdatedDate = lastUpdatedDate
        Return aspnet_PersonalizationAllUsers
    End Function
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PathId() As Global.System.Guid
        Get
            Return Me._PathId
        End Get
        Set
            If (Me._PathId <> value) Then
                Me.ReportPropertyChanging("PathId")
                Me._PathId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("PathId")
            End If
        End Set
    End Property
    Private _PathId As Global.System.Guid
    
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
    Private _PageSettings As Byte()
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LastUpdatedDate() As Date
        Get
            Return Me._LastUpdatedDate
        End Get
        Set
            Me.ReportPropertyChanging("LastUpdatedDate")
            Me._LastUpdatedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastUpdatedDate")
        End Set
    End Property
    Private _LastUpdatedDate As Date
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("aspnetdbModel", "FK__aspnet_Pe__PathI__628FA481", "aspnet_Paths"),  _
     DataMemberAttribute(),  _
     SoapIgnoreAttribute(),  _
     XmlIgnoreAttribute()>  _
    Public Property aspnet_Paths() As aspnet_Paths
        Get
            Return CType(CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Paths)("aspnetdbModel.FK__aspnet_Pe__PathI__628FA481", "aspnet_Paths").Value, aspnet_Paths)
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Paths)("aspnetdbModel.FK__aspnet_Pe__PathI__628FA481", "aspnet_Paths").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property aspnet_PathsReference() As EntityReference(Of aspnet_Paths)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Paths)("aspnetdbModel.FK__aspnet_Pe__PathI__628FA481", "aspnet_Paths")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of aspnet_Paths)("aspnetdbModel.FK__aspnet_Pe__PathI__628FA481", "aspnet_Paths", value)
            End If
        End Set
    End Property
    
End Class
