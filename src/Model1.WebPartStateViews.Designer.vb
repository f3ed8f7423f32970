Option Strict Off
Option Explicit On

Imports System
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="aspnetdbModel", Name:="vw_aspnet_WebPartState_Paths"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class vw_aspnet_WebPartState_Paths
    Inherits EntityObject
    
    '''<summary>
    '''Создайте новый объект vw_aspnet_WebPartState_Paths.
    '''</summary>
    '''<param name="applicationId">Исходное значение свойства ApplicationId.</param>
    '''<param name="pathId">Исходное значение свойства PathId.</param>
    '''<param name="path">Исходное значение свойства Path.</param>
    '''<param name="loweredPath">Исходное значение свойства LoweredPath.</param>
    Public Shared Function Createvw_aspnet_WebPartState_Paths(ByVal applicationId As Global.System.Guid, ByVal pathId As Global.System.Guid, ByVal path As String, ByVal loweredPath As String) As vw_aspnet_WebPartState_Paths
        Dim vw_aspnet_WebPartState_Paths As New vw_aspnet_WebPartState_Paths()
        vw_aspnet_WebPartState_Paths.ApplicationId = applicationId
        vw_aspnet_WebPartState_Paths.PathId = pathId
        vw_aspnet_WebPartState_Paths.Path = path
        vw_aspnet_WebPartState_Paths.LoweredPath = loweredPath
        Return vw_aspnet_WebPartState_Paths
    End Function
    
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
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Path() As String
        Get
            Return Me._Path
        End Get
        Set
            If (Me._Path <> value) Then
                Me.ReportPropertyChanging("Path")
                Me._Path = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("Path")
            End If
        End Set
    End Property
    Private _Path As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LoweredPath() As String
        Get
            Return Me._LoweredPath
        End Get
        Set
            If (Me._LoweredPath <> value) Then
                Me.ReportPropertyChanging("LoweredPath")
                Me._LoweredPath = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("LoweredPath")
            End If
        End Set
    End Property
    Private _LoweredPath As String

End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="aspnetdbModel", Name:="vw_aspnet_WebPartState_Shared"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class vw_aspnet_WebPartState_Shared
    Inherits EntityObject
    
    '''<summary>
    '''Создайте новый объект vw_aspnet_WebPartState_Shared.
    '''</summary>
    '''<param name="pathId">Исходное значение свойства PathId.</param>
    '''<param name="lastUpdatedDate">Исходное значение свойства LastUpdatedDate.</param>
    Public Shared Function Createvw_aspnet_WebPartState_Shared(ByVal pathId As Global.System.Guid, ByVal lastUpdatedDate As Date) As vw_aspnet_WebPartState_Shared
        Dim vw_aspnet_WebPartState_Shared As New vw_aspnet_WebPartState_Shared()
        vw_aspnet_WebPartState_Shared.PathId = pathId
        vw_aspnet_WebPartState_Shared.LastUpdatedDate = lastUpdatedDate
        Return vw_aspnet_WebPartState_Shared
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
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DataSize() As Global.System.Nullable(Of Integer)
        Get
            Return Me._DataSize
        End Get
        Set
            Me.ReportPropertyChanging("DataSize")
            Me._DataSize = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DataSize")
        End Set
    End Property
    Private _DataSize As Global.System.Nullable(Of Integer)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LastUpdatedDate() As Date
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
    Private _LastUpdatedDate As Date

End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="aspnetdbModel", Name:="vw_aspnet_WebPartState_User"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class vw_aspnet_WebPartState_User
    Inherits EntityObject
    
    '''<summary>
    '''Создайте новый объект vw_aspnet_WebPartState_User.
    '''</summary>
    '''<param name="lastUpdatedDate">Исходное значение свойства LastUpdatedDate.</param>
    Public Shared Function Createvw_aspnet_WebPartState_User(ByVal lastUpdatedDate As Date) As vw_aspnet_WebPartState_User
        Dim vw_aspnet_WebPartState_User As New vw_aspnet_WebPartState_User()
        vw_aspnet_WebPartState_User.LastUpdatedDate = lastUpdatedDate
        Return vw_aspnet_WebPartState_User
    End Function
    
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
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DataSize() As Global.System.Nullable(Of Integer)
        Get
            Return Me._DataSize
        End Get
        Set
            Me.ReportPropertyChanging("DataSize")
            Me._DataSize = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DataSize")
        End Set
    End Property
    Private _DataSize As Global.System.Nullable(Of Integer)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LastUpdatedDate() As Date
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
    Private _LastUpdatedDate As Date

End Class
