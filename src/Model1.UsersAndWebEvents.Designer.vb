Option Strict On
Option Explicit On

<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="aspnetdbModel", Name:="aspnet_Users")>  _
<Global.System.Serializable()>  _
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>  _
Public Class aspnet_Users
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new aspnet_Users object.
    '''</summary>
    '''<param name="applicationId">Initial value of the ApplicationId property.</param>
    '''<param name="userId">Initial value of the UserId property.</param>
    '''<param name="userName">Initial value of the UserName property.</param>
    '''<param name="loweredUserName">Initial value of the LoweredUserName property.</param>
    '''<param name="isAnonymous">Initial value of the IsAnonymous property.</param>
    '''<param name="lastActivityDate">Initial value of the LastActivityDate property.</param>
    Public Shared Function Createaspnet_Users(ByVal applicationId As Global.System.Guid, ByVal userId As Global.System.Guid, ByVal userName As String, ByVal loweredUserName As String, ByVal isAnonymous As Boolean, ByVal lastActivityDate As Global.System.DateTime) As aspnet_Users
        Dim aspnet_Users As New aspnet_Users()
        aspnet_Users.ApplicationId = applicationId
        aspnet_Users.UserId = userId
        aspnet_Users.UserName = userName
        aspnet_Users.LoweredUserName = loweredUserName
        aspnet_Users.IsAnonymous = isAnonymous
        aspnet_Users.LastActivityDate = lastActivityDate
        Return aspnet_Users
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    '''<summary>
    ''' There are no comments for ApplicationId in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ApplicationId() As Global.System.Guid
        Get
            Return Me._ApplicationId
        End Get
        Set
            Me.ReportPropertyChanging("ApplicationId")
            Me._ApplicationId = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ApplicationId")
        End Set
    End Property
    Private _ApplicationId As Global.System.Guid
    
    '''<summary>
    ''' There are no comments for UserId in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property UserId() As Global.System.Guid
        Get
            Return Me._UserId
        End Get
        Set
            If (Me._UserId <> value) Then
                Me.ReportPropertyChanging("UserId")
                Me._UserId = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("UserId")
            End If
        End Set
    End Property
    Private _UserId As Global.System.Guid
    
    '''<summary>
    ''' There are no comments for UserName in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property UserName() As String
        Get
            Return Me._UserName
        End Get
        Set
            Me.ReportPropertyChanging("UserName")
            Me._UserName = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("UserName")
        End Set
    End Property
    Private _UserName As String
    
    '''<summary>
    ''' There are no comments for LoweredUserName in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property LoweredUserName() As String
        Get
            Return Me._LoweredUserName
        End Get
        Set
            Me.ReportPropertyChanging("LoweredUserName")
            Me._LoweredUserName = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("LoweredUserName")
        End Set
    End Property
    Private _LoweredUserName As String
    
    '''<summary>
    ''' There are no comments for MobileAlias in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MobileAlias() As String
        Get
            Return Me._MobileAlias
        End Get
        Set
            Me.ReportPropertyChanging("MobileAlias")
            Me._MobileAlias = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MobileAlias")
        End Set
    End Property
    Private _MobileAlias As String
    
    '''<summary>
    ''' There are no comments for IsAnonymous in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IsAnonymous() As Boolean
        Get
            Return Me._IsAnonymous
        End Get
        Set
            Me.ReportPropertyChanging("IsAnonymous")
            Me._IsAnonymous = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IsAnonymous")
        End Set
    End Property
    Private _IsAnonymous As Boolean
    
    '''<summary>
    ''' There are no comments for LastActivityDate in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property LastActivityDate() As Date
        Get
            Return Me._LastActivityDate
        End Get
        Set
            Me.ReportPropertyChanging("LastActivityDate")
            Me._LastActivityDate = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastActivityDate")
        End Set
    End Property
    Private _LastActivityDate As Date
    
    #End Region
    
    #Region "Navigation Properties"
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("aspnetdbModel", "FK__aspnet_Us__Appli__0DAF0CB0", "aspnet_Applications"),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnore(),  _
     Global.System.Xml.Serialization.XmlIgnore()>  _
    Public Property aspnet_Applications() As aspnet_Applications
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Applications)("aspnetdbModel.FK__aspnet_Us__Appli__0DAF0CB0", "aspnet_Applications").Value
        End Get
        Set
            CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Applications)("aspnetdbModel.FK__aspnet_Us__Appli__0DAF0CB0", "aspnet_Applications").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public Property aspnet_ApplicationsReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of aspnet_Applications)
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Applications)("aspnetdbModel.FK__aspnet_Us__Appli__0DAF0CB0", "aspnet_Applications")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of aspnet_Applications)("aspnetdbModel.FK__aspnet_Us__Appli__0DAF0CB0", "aspnet_Applications", value)
            End If
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("aspnetdbModel", "FK__aspnet_Me__UserI__22AA2996", "aspnet_Membership"),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnore(),  _
     Global.System.Xml.Serialization.XmlIgnore()>  _
    Public Property aspnet_Membership() As aspnet_Membership
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Membership)("aspnetdbModel.FK__aspnet_Me__UserI__22AA2996", "aspnet_Membership").Value
        End Get
        Set
            CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Membership)("aspnetdbModel.FK__aspnet_Me__UserI__22AA2996", "aspnet_Membership").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public Property aspnet_MembershipReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of aspnet_Membership)
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Membership)("aspnetdbModel.FK__aspnet_Me__UserI__22AA2996", "aspnet_Membership")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of aspnet_Membership)("aspnetdbModel.FK__aspnet_Me__UserI__22AA2996", "aspnet_Membership", value)
            End If
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("aspnetdbModel", "FK__aspnet_Pe__UserI__693CA210", "aspnet_PersonalizationPerUser"),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnore(),  _
     Global.System.Xml.Serialization.XmlIgnore()>  _
    Public Property aspnet_PersonalizationPerUser() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of aspnet_PersonalizationPerUser)
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of aspnet_PersonalizationPerUser)("aspnetdbModel.FK__aspnet_Pe__UserI__693CA210", "aspnet_PersonalizationPerUser")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of aspnet_PersonalizationPerUser)("aspnetdbModel.FK__aspnet_Pe__UserI__693CA210", "aspnet_PersonalizationPerUser", value)
            End If
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("aspnetdbModel", "FK__aspnet_Pr__UserI__38996AB5", "aspnet_Profile"),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnore(),  _
     Global.System.Xml.Serialization.XmlIgnore()>  _
    Public Property aspnet_Profile() As aspnet_Profile
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Profile)("aspnetdbModel.FK__aspnet_Pr__UserI__38996AB5", "aspnet_Profile").Value
        End Get
        Set
            CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Profile)("aspnetdbModel.FK__aspnet_Pr__UserI__38996AB5", "aspnet_Profile").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public Property aspnet_ProfileReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of aspnet_Profile)
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnet_Profile)("aspnetdbModel.FK__aspnet_Pr__UserI__38996AB5", "aspnet_Profile")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of aspnet_Profile)("aspnetdbModel.FK__aspnet_Pr__UserI__38996AB5", "aspnet_Profile", value)
            End If
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("aspnetdbModel", "aspnet_UsersInRoles", "aspnet_Roles"),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnore(),  _
     Global.System.Xml.Serialization.XmlIgnore()>  _
    Public Property aspnet_Roles() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of aspnet_Roles)
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of aspnet_Roles)("aspnetdbModel.aspnet_UsersInRoles", "aspnet_Roles")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of aspnet_Roles)("aspnetdbModel.aspnet_UsersInRoles", "aspnet_Roles", value)
            End If
        End Set
    End Property
    
    #End Region
    
End Class

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="aspnetdbModel", Name:="aspnet_WebEvent_Events")>  _
<Global.System.Serializable()>  _
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>  _
Public Class aspnet_WebEvent_Events
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new aspnet_WebEvent_Events object.
    '''</summary>
    '''<param name="eventId">Initial value of the EventId property.</param>
    '''<param name="eventTimeUtc">Initial value of the EventTimeUtc property.</param>
    '''<param name="eventTime">Initial value of the EventTime property.</param>
    '''<param name="eventType">Initial value of the EventType property.</param>
    '''<param name="eventSequence">Initial value of the EventSequence property.</param>
    '''<param name="eventOccurrence">Initial value of the EventOccurrence property.</param>
    '''<param name="eventCode">Initial value of the EventCode property.</param>
    '''<param name="eventDetailCode">Initial value of the EventDetailCode property.</param>
    '''<param name="machineName">Initial value of the MachineName property.</param>
    Public Shared Function Createaspnet_WebEvent_Events(ByVal eventId As String, ByVal eventTimeUtc As Global.System.DateTime, ByVal eventTime As Global.System.DateTime, ByVal eventType As String, ByVal eventSequence As Decimal, ByVal eventOccurrence As Decimal, ByVal eventCode As Integer, ByVal eventDetailCode As Integer, ByVal machineName As String) As aspnet_WebEvent_Events
        Dim aspnet_WebEvent_Events As New aspnet_WebEvent_Events()
        aspnet_WebEvent_Events.EventId = eventId
        aspnet_WebEvent_Events.EventTimeUtc = eventTimeUtc
        aspnet_WebEvent_Events.EventTime = eventTime
        aspnet_WebEvent_Events.EventType = eventType
        aspnet_WebEvent_Events.EventSequence = eventSequence
        aspnet_WebEvent_Events.EventOccurrence = eventOccurrence
        aspnet_WebEvent_Events.EventCode = eventCode
        aspnet_WebEvent_Events.EventDetailCode = eventDetailCode
        aspnet_WebEvent_Events.MachineName = machineName
        Return aspnet_WebEvent_Events
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EventId() As String
        Get
            Return Me._EventId
        End Get
        Set
            If (Me._EventId <> value) Then
                Me.ReportPropertyChanging("EventId")
                Me._EventId = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("EventId")
            End If
        End Set
    End Property
    Private _EventId As String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EventTimeUtc() As Date
        Get
            Return Me._EventTimeUtc
        End Get
        Set
            Me.ReportPropertyChanging("EventTimeUtc")
            Me._EventTimeUtc = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EventTimeUtc")
        End Set
    End Property
    Private _EventTimeUtc As Date
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EventTime() As Date
        Get
            Return Me._EventTime
        End Get
        Set
            Me.ReportPropertyChanging("EventTime")
            Me._EventTime = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EventTime")
        End Set
    End Property
    Private _EventTime As Date
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EventType() As String
        Get
            Return Me._EventType
        End Get
        Set
            Me.ReportPropertyChanging("EventType")
            Me._EventType = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("EventType")
        End Set
    End Property
    Private _EventType As String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EventSequence() As Decimal
        Get
            Return Me._EventSequence
        End Get
        Set
            Me.ReportPropertyChanging("EventSequence")
            Me._EventSequence = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EventSequence")
        End Set
    End Property
    Private _EventSequence As Decimal
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EventOccurrence() As Decimal
        Get
            Return Me._EventOccurrence
        End Get
        Set
            Me.ReportPropertyChanging("EventOccurrence")
            Me._EventOccurrence = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EventOccurrence")
        End Set
    End Property
    Private _EventOccurrence As Decimal
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EventCode() As Integer
        Get
            Return Me._EventCode
        End Get
        Set
            Me.ReportPropertyChanging("EventCode")
            Me._EventCode = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EventCode")
        End Set
    End Property
    Private _EventCode As Integer
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EventDetailCode() As Integer
        Get
            Return Me._EventDetailCode
        End Get
        Set
            Me.ReportPropertyChanging("EventDetailCode")
            Me._EventDetailCode = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EventDetailCode")
        End Set
    End Property
    Private _EventDetailCode As Integer
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Message() As String
        Get
            Return Me._Message
        End Get
        Set
            Me.ReportPropertyChanging("Message")
            Me._Message = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Message")
        End Set
    End Property
    Private _Message As String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ApplicationPath() As String
        Get
            Return Me._ApplicationPath
        End Get
        Set
            Me.ReportPropertyChanging("ApplicationPath")
            Me._ApplicationPath = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ApplicationPath")
        End Set
    End Property
    Private _ApplicationPath As String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ApplicationVirtualPath() As String
        Get
            Return Me._ApplicationVirtualPath
        End Get
        Set
            Me.ReportPropertyChanging("ApplicationVirtualPath")
            Me._ApplicationVirtualPath = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ApplicationVirtualPath")
        End Set
    End Property
    Private _ApplicationVirtualPath As String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MachineName() As String
        Get
            Return Me._MachineName
        End Get
        Set
            Me.ReportPropertyChanging("MachineName")
            Me._MachineName = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("MachineName")
        End Set
    End Property
    Private _MachineName As String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RequestUrl() As String
        Get
            Return Me._RequestUrl
        End Get
        Set
            Me.ReportPropertyChanging("RequestUrl")
            Me._RequestUrl = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RequestUrl")
        End Set
    End Property
    Private _RequestUrl As String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ExceptionType() As String
        Get
            Return Me._ExceptionType
        End Get
        Set
            Me.ReportPropertyChanging("ExceptionType")
            Me._ExceptionType = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ExceptionType")
        End Set
    End Property
    Private _ExceptionType As String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Details() As String
        Get
            Return Me._Details
        End Get
        Set
            Me.ReportPropertyChanging("Details")
            Me._Details = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Details")
        End Set
    End Property
    Private _Details As String
    
    #End Region
    
End Class

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="aspnetdbModel", Name:="vw_aspnet_Applications")>  _
<Global.System.Serializable()>  _
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>  _
Public Class vw_aspnet_Applications
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new vw_aspnet_Applications object.
    '''</summary>
    '''<param name="applicationName">Initial value of the ApplicationName property.</param>
    '''<param name="loweredApplicationName">Initial value of the LoweredApplicationName property.</param>
    '''<param name="applicationId">Initial value of the ApplicationId property.</param>
    Public Shared Function Createvw_aspnet_Applications(ByVal applicationName As String, ByVal loweredApplicationName As String, ByVal applicationId As Global.System.Guid) As vw_aspnet_Applications
        Dim vw_aspnet_Applications As New vw_aspnet_Applications()
        vw_aspnet_Applications.ApplicationName = applicationName
        vw_aspnet_Applications.LoweredApplicationName = loweredApplicationName
        vw_aspnet_Applications.ApplicationId = applicationId
        Return vw_aspnet_Applications
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ApplicationName() As String
        Get
            Return Me._ApplicationName
        End Get
        Set
            If (Me._ApplicationName <> value) Then
                Me.ReportPropertyChanging("ApplicationName")
                Me._ApplicationName = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("ApplicationName")
            End If
        End Set
    End Property
    Private _ApplicationName As String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property LoweredApplicationName() As String
        Get
            Return Me._LoweredApplicationName
        End Get
        Set
            If (Me._LoweredApplicationName <> value) Then
                Me.ReportPropertyChanging("LoweredApplicationName")
                Me._LoweredApplicationName = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("LoweredApplicationName")
            End If
        End Set
    End Property
    Private _LoweredApplicationName As String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ApplicationId() As Global.System.Guid
        Get
            Return Me._ApplicationId
        End Get
        Set
            If (Me._ApplicationId <> value) Then
                Me.ReportPropertyChanging("ApplicationId")
                Me._ApplicationId = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ApplicationId")
            End If
        End Set
    End Property
    Private _ApplicationId As Global.System.Guid
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set
            Me.ReportPropertyChanging("Description")
            Me._Description = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String
    
    #End Region
    
End Class
