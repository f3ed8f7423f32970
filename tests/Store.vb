' Helpers of the tests: a fresh in-memory aspnetdb and the rows that most tests need.
Module Store
    ''' <summary>
    ''' A fixed date keeps every saved date equal to the value a test compares it with.
    ''' </summary>
    Public ReadOnly Day As Date = #2026-03-01 10:00:00#

    Function Connect() As EntityConnection
        ' Each call creates a new, empty in-memory store; a test reuses one connection across its
        ' contexts to read back its own saves.
        Return Effort.EntityConnectionFactory.CreateTransient("name=database")
    End Function

    ''' <summary>
    ''' Adds each application with its reachable users, roles and accounts, then writes them all in
    ''' one SaveChanges.
    ''' </summary>
    Sub Save(connection As EntityConnection, ParamArray applications As aspnet_Applications())
        Using context As New database(connection)
            For Each application In applications
                context.AddToaspnet_Applications(application)
            Next
            context.SaveChanges()
        End Using
    End Sub

    Function NewApplication(name As String) As aspnet_Applications
        Return aspnet_Applications.Createaspnet_Applications(name, name.ToLower(), Guid.NewGuid())
    End Function

    Function NewUser(application As aspnet_Applications, name As String) As aspnet_Users
        Dim user = aspnet_Users.Createaspnet_Users(application.ApplicationId, Guid.NewGuid(), name, name.ToLower(), False, Day)
        ' Adding the user to the application's collection puts it in the graph that Save attaches.
        application.aspnet_Users.Add(user)
        Return user
    End Function

    ''' <summary>
    ''' The user must already belong to an application, as NewUser arranges, because the account is
    ''' also added to that application's membership collection.
    ''' </summary>
    Function NewMembership(user As aspnet_Users, email As String) As aspnet_Membership
        Dim account = aspnet_Membership.Createaspnet_Membership(user.ApplicationId, user.UserId, "secret", 1, "salt", True, False, Day, Day, Day, Day, 0, Day, 0, Day)
        account.Email = email
        user.aspnet_Membership = account
        user.aspnet_Applications.aspnet_Membership.Add(account)
        Return account
    End Function

    Function NewRole(application As aspnet_Applications, name As String) As aspnet_Roles
        Dim role = aspnet_Roles.Createaspnet_Roles(application.ApplicationId, Guid.NewGuid(), name, name.ToLower())
        application.aspnet_Roles.Add(role)
        Return role
    End Function
End Module
