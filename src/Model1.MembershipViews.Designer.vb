Option Strict On
Option Explicit On

Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="aspnetdbModel", Name:="vw_aspnet_MembershipUsers")> _
<Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class vw_aspnet_MembershipUsers
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new vw_aspnet_MembershipUsers object.
    '''</summary>
    '''<param name="userId">Initial value of UserId.</param>
    '''<param name="passwordFormat">Initial value of PasswordFormat.</param>
    '''<param name="isApproved">Initial value of IsApproved.</param>
    '''<param name="isLockedOut">Initial value of IsLockedOut.</param>
    '''<param name="createDate">Initial value of CreateDate.</param>
    '''<param name="lastLoginDate">Initial value of LastLoginDate.</param>
    '''<param name="lastPasswordChangedDate">Initial value of LastPasswordChangedDate.</param>
    '''<param name="lastLockoutDate">Initial value of LastLockoutDate.</param>
    '''<param name="failedPasswordAttemptCount">Initial value of FailedPasswordAttemptCount.</param>
    '''<param name="failedPasswordAttemptWindowStart">Initial value of FailedPasswordAttemptWindowStart.</param>
    '''<param name="failedPasswordAnswerAttemptCount">Initial value of FailedPasswordAnswerAttemptCount.</param>
    '''<param name="failedPasswordAnswerAttemptWindowStart">Initial value of FailedPasswordAnswerAttemptWindowStart.</param>
    '''<param name="applicationId">Initial value of ApplicationId.</param>
    '''<param name="userName">Initial value of UserName.</param>
    '''<param name="isAnonymous">Initial value of IsAnonymous.</param>
    '''<param name="lastActivityDate">Initial value of LastActivityDate.</param>
    Public Shared Function Createvw_aspnet_MembershipUsers(userId As Global.System.Guid, passwordFormat As Global.System.Int32, isApproved As Global.System.Boolean, isLockedOut As Global.System.Boolean, createDate As Global.System.DateTime, lastLoginDate As Global.System.DateTime, lastPasswordChangedDate As Global.System.DateTime, lastLockoutDate As Global.System.DateTime, failedPasswordAttemptCount As Global.System.Int32, failedPasswordAttemptWindowStart As Global.System.DateTime, failedPasswordAnswerAttemptCount As Global.System.Int32, failedPasswordAnswerAttemptWindowStart As Global.System.DateTime, applicationId As Global.System.Guid, userName As Global.System.String, isAnonymous As Global.System.Boolean, lastActivityDate As Global.System.DateTime) As vw_aspnet_MembershipUsers
        Dim vw_aspnet_MembershipUsers As New vw_aspnet_MembershipUsers() With _
            {.UserId = userId, _
             .PasswordFormat = passwordFormat, _
             .IsApproved = isApproved, _
             .IsLockedOut = isLockedOut, _
             .CreateDate = createDate, _
             .LastLoginDate = lastLoginDate, _
             .LastPasswordChangedDate = lastPasswordChangedDate, _
             .LastLockoutDate = lastLockoutDate, _
             .FailedPasswordAttemptCount = failedPasswordAttemptCount, _
             .FailedPasswordAttemptWindowStart = failedPasswordAttemptWindowStart, _
             .FailedPasswordAnswerAttemptCount = failedPasswordAnswerAttemptCount, _
             .FailedPasswordAnswerAttemptWindowStart = failedPasswordAnswerAttemptWindowStart, _
             .ApplicationId = applicationId, _
             .UserName = userName, _
             .IsAnonymous = isAnonymous, _
             .LastActivityDate = lastActivityDate}
        
        Return vw_aspnet_MembershipUsers
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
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
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PasswordFormat() As Global.System.Int32
        Get
            Return Me._PasswordFormat
        End Get
        Set
            If (Me._PasswordFormat <> value) Then
                Me.ReportPropertyChanging("PasswordFormat")
                Me._PasswordFormat = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("PasswordFormat")
            End If
        End Set
    End Property
    Private _PasswordFormat As Global.System.Int32
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property MobilePIN() As Global.System.String
        Get
            Return Me._MobilePIN
        End Get
        Set
            Me.ReportPropertyChanging("MobilePIN")
            Me._MobilePIN = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MobilePIN")
        End Set
    End Property
    Private _MobilePIN As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Email() As Global.System.String
        Get
            Return Me._Email
        End Get
        Set
            Me.ReportPropertyChanging("Email")
            Me._Email = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Email")
        End Set
    End Property
    Private _Email As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LoweredEmail() As Global.System.String
        Get
            Return Me._LoweredEmail
        End Get
        Set
            Me.ReportPropertyChanging("LoweredEmail")
            Me._LoweredEmail = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("LoweredEmail")
        End Set
    End Property
    Private _LoweredEmail As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PasswordQuestion() As Global.System.String
        Get
            Return Me._PasswordQuestion
        End Get
        Set
            Me.ReportPropertyChanging("PasswordQuestion")
            Me._PasswordQuestion = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PasswordQuestion")
        End Set
    End Property
    Private _PasswordQuestion As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PasswordAnswer() As Global.System.String
        Get
            Return Me._PasswordAnswer
        End Get
        Set
            Me.ReportPropertyChanging("PasswordAnswer")
            Me._PasswordAnswer = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PasswordAnswer")
        End Set
    End Property
    Private _PasswordAnswer As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IsApproved() As Global.System.Boolean
        Get
            Return Me._IsApproved
        End Get
        Set
            If (Me._IsApproved <> value) Then
                Me.ReportPropertyChanging("IsApproved")
                Me._IsApproved = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("IsApproved")
            End If
        End Set
    End Property
    Private _IsApproved As Global.System.Boolean
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IsLockedOut() As Global.System.Boolean
        Get
            Return Me._IsLockedOut
        End Get
        Set
            If (Me._IsLockedOut <> value) Then
                Me.ReportPropertyChanging("IsLockedOut")
                Me._IsLockedOut = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("IsLockedOut")
            End If
        End Set
    End Property
    Private _IsLockedOut As Global.System.Boolean
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CreateDate() As Global.System.DateTime
        Get
            Return Me._CreateDate
        End Get
        Set
            If (Me._CreateDate <> value) Then
                Me.ReportPropertyChanging("CreateDate")
                Me._CreateDate = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CreateDate")
            End If
        End Set
    End Property
    Private _CreateDate As Global.System.DateTime
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LastLoginDate() As Global.System.DateTime
        Get
            Return Me._LastLoginDate
        End Get
        Set
            If (Me._LastLoginDate <> value) Then
                Me.ReportPropertyChanging("LastLoginDate")
                Me._LastLoginDate = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("LastLoginDate")
            End If
        End Set
    End Property
    Private _LastLoginDate As Global.System.DateTime
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LastPasswordChangedDate() As Global.System.DateTime
        Get
            Return Me._LastPasswordChangedDate
        End Get
        Set
            If (Me._LastPasswordChangedDate <> value) Then
                Me.ReportPropertyChanging("LastPasswordChangedDate")
                Me._LastPasswordChangedDate = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("LastPasswordChangedDate")
            End If
        End Set
    End Property
    Private _LastPasswordChangedDate As Global.System.DateTime
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LastLockoutDate() As Global.System.DateTime
        Get
            Return Me._LastLockoutDate
        End Get
        Set
            If (Me._LastLockoutDate <> value) Then
                Me.ReportPropertyChanging("LastLockoutDate")
                Me._LastLockoutDate = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("LastLockoutDate")
            End If
        End Set
    End Property
    Private _LastLockoutDate As Global.System.DateTime
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FailedPasswordAttemptCount() As Global.System.Int32
        Get
            Return Me._FailedPasswordAttemptCount
        End Get
        Set
            If (Me._FailedPasswordAttemptCount <> value) Then
                Me.ReportPropertyChanging("FailedPasswordAttemptCount")
                Me._FailedPasswordAttemptCount = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("FailedPasswordAttemptCount")
            End If
        End Set
    End Property
    Private _FailedPasswordAttemptCount As Global.System.Int32
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FailedPasswordAttemptWindowStart() As Global.System.DateTime
        Get
            Return Me._FailedPasswordAttemptWindowStart
        End Get
        Set
            If (Me._FailedPasswordAttemptWindowStart <> value) Then
                Me.ReportPropertyChanging("FailedPasswordAttemptWindowStart")
                Me._FailedPasswordAttemptWindowStart = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("FailedPasswordAttemptWindowStart")
            End If
        End Set
    End Property
    Private _FailedPasswordAttemptWindowStart As Global.System.DateTime
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FailedPasswordAnswerAttemptCount() As Global.System.Int32
        Get
            Return Me._FailedPasswordAnswerAttemptCount
        End Get
        Set
            If (Me._FailedPasswordAnswerAttemptCount <> value) Then
                Me.ReportPropertyChanging("FailedPasswordAnswerAttemptCount")
                Me._FailedPasswordAnswerAttemptCount = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("FailedPasswordAnswerAttemptCount")
            End If
        End Set
    End Property
    Private _FailedPasswordAnswerAttemptCount As Global.System.Int32
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FailedPasswordAnswerAttemptWindowStart() As Global.System.DateTime
        Get
            Return Me._FailedPasswordAnswerAttemptWindowStart
        End Get
        Set
            If (Me._FailedPasswordAnswerAttemptWindowStart <> value) Then
                Me.ReportPropertyChanging("FailedPasswordAnswerAttemptWindowStart")
                Me._FailedPasswordAnswerAttemptWindowStart = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("FailedPasswordAnswerAttemptWindowStart")
            End If
        End Set
    End Property
    Private _FailedPasswordAnswerAttemptWindowStart As Global.System.DateTime
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Comment() As Global.System.String
        Get
            Return Me._Comment
        End Get
        Set
            Me.ReportPropertyChanging("Comment")
            Me._Comment = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Comment")
        End Set
    End Property
    Private _Comment As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ApplicationId() As Global.System.Guid
        Get
            Return Me._ApplicationId
        End Get
        Set
            If (Me._ApplicationId <> value) Then
                Me.ReportPropertyChanging("ApplicationId")
                Me._ApplicationId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ApplicationId")
            End If
        End Set
    End Property
    Private _ApplicationId As Global.System.Guid
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property UserName() As Global.System.String
        Get
            Return Me._UserName
        End Get
        Set
            If (Me._UserName <> value) Then
                Me.ReportPropertyChanging("UserName")
                Me._UserName = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("UserName")
            End If
        End Set
    End Property
    Private _UserName As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property MobileAlias() As Global.System.String
        Get
            Return Me._MobileAlias
        End Get
        Set
            Me.ReportPropertyChanging("MobileAlias")
            Me._MobileAlias = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MobileAlias")
        End Set
    End Property
    Private _MobileAlias As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IsAnonymous() As Global.System.Boolean
        Get
            Return Me._IsAnonymous
        End Get
        Set
            If (Me._IsAnonymous <> value) Then
                Me.ReportPropertyChanging("IsAnonymous")
                Me._IsAnonymous = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("IsAnonymous")
            End If
        End Set
    End Property
    Private _IsAnonymous As Global.System.Boolean
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LastActivityDate() As Global.System.DateTime
        Get
            Return Me._LastActivityDate
        End Get
        Set
            If (Me._LastActivityDate <> value) Then
                Me.ReportPropertyChanging("LastActivityDate")
                Me._LastActivityDate = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("LastActivityDate")
            End If
        End Set
    End Property
    Private _LastActivityDate As Global.System.DateTime
    
    #End Region
    
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="aspnetdbModel", Name:="vw_aspnet_Profiles")> _
<Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class vw_aspnet_Profiles
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new vw_aspnet_Profiles object.
    '''</summary>
    '''<param name="userId">Initial value of UserId.</param>
    '''<param name="lastUpdatedDate">Initial value of LastUpdatedDate.</param>
    Public Shared Function Createvw_aspnet_Profiles(userId As Global.System.Guid, lastUpdatedDate As Global.System.DateTime) As vw_aspnet_Profiles
        Dim vw_aspnet_Profiles As New vw_aspnet_Profiles() With _
            {.UserId = userId, _
             .LastUpdatedDate = lastUpdatedDate}
        
        Return vw_aspnet_Profiles
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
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
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LastUpdatedDate() As Global.System.DateTime
        Get
            Return Me._LastUpdatedDate
        End Get
        Set
            If (Me._LastUpdatedDate <> value) Then
                Me.ReportPropertyChanging("LastUpdatedDate")
                Me._LastUpdatedDate = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("LastUpdatedDate")
            End If
        End Set
    End Property
    Private _LastUpdatedDate As Global.System.DateTime
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DataSize() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._DataSize
        End Get
        Set
            Me.ReportPropertyChanging("DataSize")
            Me._DataSize = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DataSize")
        End Set
    End Property
    Private _DataSize? As Global.System.Int32
    
    #End Region
    
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="aspnetdbModel", Name:="vw_aspnet_Roles")> _
<Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class vw_aspnet_Roles
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new vw_aspnet_Roles object.
    '''</summary>
    '''<param name="applicationId">Initial value of ApplicationId.</param>
    '''<param name="roleId">Initial value of RoleId.</param>
    '''<param name="roleName">Initial value of RoleName.</param>
    '''<param name="loweredRoleName">Initial value of LoweredRoleName.</param>
    Public Shared Function Createvw_aspnet_Roles(applicationId As Global.System.Guid, roleId As Global.System.Guid, roleName As Global.System.String, loweredRoleName As Global.System.String) As vw_aspnet_Roles
        Dim vw_aspnet_Roles As New vw_aspnet_Roles() With _
            {.ApplicationId = applicationId, _
             .RoleId = roleId, _
             .RoleName = roleName, _
             .LoweredRoleName = loweredRoleName}
        
        Return vw_aspnet_Roles
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ApplicationId() As Global.System.Guid
        Get
            Return Me._ApplicationId
        End Get
        Set
            If (Me._ApplicationId <> value) Then
                Me.ReportPropertyChanging("ApplicationId")
                Me._ApplicationId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ApplicationId")
            End If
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
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property RoleName() As Global.System.String
        Get
            Return Me._RoleName
        End Get
        Set
            If (Me._RoleName <> value) Then
                Me.ReportPropertyChanging("RoleName")
                Me._RoleName = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("RoleName")
            End If
        End Set
    End Property
    Private _RoleName As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LoweredRoleName() As Global.System.String
        Get
            Return Me._LoweredRoleName
        End Get
        Set
            If (Me._LoweredRoleName <> value) Then
                Me.ReportPropertyChanging("LoweredRoleName")
                Me._LoweredRoleName = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("LoweredRoleName")
            End If
        End Set
    End Property
    Private _LoweredRoleName As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Description() As Global.System.String
        Get
            Return Me._Description
        End Get
        Set
            Me.ReportPropertyChanging("Description")
            Me._Description = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As Global.System.String
    
    #End Region
    
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="aspnetdbModel", Name:="vw_aspnet_Users")> _
<Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class vw_aspnet_Users
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new vw_aspnet_Users object.
    '''</summary>
    '''<param name="applicationId">Initial value of ApplicationId.</param>
    '''<param name="userId">Initial value of UserId.</param>
    '''<param name="userName">Initial value of UserName.</param>
    '''<param name="loweredUserName">Initial value of LoweredUserName.</param>
    '''<param name="isAnonymous">Initial value of IsAnonymous.</param>
    '''<param name="lastActivityDate">Initial value of LastActivityDate.</param>
    Public Shared Function Createvw_aspnet_Users(applicationId As Global.System.Guid, userId As Global.System.Guid, userName As Global.System.String, loweredUserName As Global.System.String, isAnonymous As Global.System.Boolean, lastActivityDate As Global.System.DateTime) As vw_aspnet_Users
        Dim vw_aspnet_Users As New vw_aspnet_Users() With _
            {.ApplicationId = applicationId, _
             .UserId = userId, _
             .UserName = userName, _
             .LoweredUserName = loweredUserName, _
             .IsAnonymous = isAnonymous, _
             .LastActivityDate = lastActivityDate}
        
        Return vw_aspnet_Users
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ApplicationId() As Global.System.Guid
        Get
            Return Me._ApplicationId
        End Get
        Set
            If (Me._ApplicationId <> value) Then
                Me.ReportPropertyChanging("ApplicationId")
                Me._ApplicationId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ApplicationId")
            End If
        End Set
    End Property
    Private _ApplicationId As Global.System.Guid
    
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
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property UserName() As Global.System.String
        Get
            Return Me._UserName
        End Get
        Set
            If (Me._UserName <> value) Then
                Me.ReportPropertyChanging("UserName")
                Me._UserName = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("UserName")
            End If
        End Set
    End Property
    Private _UserName As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LoweredUserName() As Global.System.String
        Get
            Return Me._LoweredUserName
        End Get
        Set
            If (Me._LoweredUserName <> value) Then
                Me.ReportPropertyChanging("LoweredUserName")
                Me._LoweredUserName = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("LoweredUserName")
            End If
        End Set
    End Property
    Private _LoweredUserName As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property MobileAlias() As Global.System.String
        Get
            Return Me._MobileAlias
        End Get
        Set
            Me.ReportPropertyChanging("MobileAlias")
            Me._MobileAlias = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MobileAlias")
        End Set
    End Property
    Private _MobileAlias As Global.System.String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IsAnonymous() As Global.System.Boolean
        Get
            Return Me._IsAnonymous
        End Get
        Set
            If (Me._IsAnonymous <> value) Then
                Me.ReportPropertyChanging("IsAnonymous")
                Me._IsAnonymous = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("IsAnonymous")
            End If
        End Set
    End Property
    Private _IsAnonymous As Global.System.Boolean
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LastActivityDate() As Global.System.DateTime
        Get
            Return Me._LastActivityDate
        End Get
        Set
            If (Me._LastActivityDate <> value) Then
                Me.ReportPropertyChanging("LastActivityDate")
                Me._LastActivityDate = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("LastActivityDate")
            End If
        End Set
    End Property
    Private _LastActivityDate As Global.System.DateTime
    
    #End Region
    
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="aspnetdbModel", Name:="vw_aspnet_UsersInRoles")> _
<Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class vw_aspnet_UsersInRoles
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new vw_aspnet_UsersInRoles object.
    '''</summary>
    '''<param name="userId">Initial value of UserId.</param>
    '''<param name="roleId">Initial value of RoleId.</param>
    Public Shared Function Createvw_aspnet_UsersInRoles(userId As Global.System.Guid, roleId As Global.System.Guid) As vw_aspnet_UsersInRoles
        Dim vw_aspnet_UsersInRoles As New vw_aspnet_UsersInRoles() With _
            {.UserId = userId, _
             .RoleId = roleId}
        
        Return vw_aspnet_UsersInRoles
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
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
    
    #End Region
    
    
End Class
