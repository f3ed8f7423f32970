' Shows the library at work: aspnetdb held in Effort's in-memory database, the stand-in for SQL Server.

Module Program
    Sub Main()
        ' Each call yields a new, empty in-memory store; this one connection is passed to both
        ' contexts so the second reads back what the first saved.
        Dim connection = Effort.EntityConnectionFactory.CreateTransient("name=database")

        Using context As New database(connection)
            Dim application = aspnet_Applications.Createaspnet_Applications("/", "/", Guid.NewGuid())
            Dim role = aspnet_Roles.Createaspnet_Roles(application.ApplicationId, Guid.NewGuid(), "Editors", "editors")
            application.aspnet_Roles.Add(role)
            For Each name In {"alice", "bob"}
                Dim user = aspnet_Users.Createaspnet_Users(application.ApplicationId, Guid.NewGuid(), name, name, False, Date.UtcNow)
                Dim account = aspnet_Membership.Createaspnet_Membership(application.ApplicationId, user.UserId, "secret", 0, "salt", True, False,
                    Date.UtcNow, Date.UtcNow, Date.UtcNow, Date.UtcNow, 0, Date.UtcNow, 0, Date.UtcNow)
                account.Email = name & "@example.com"
                user.aspnet_Membership = account
                user.aspnet_Roles.Add(role)
                application.aspnet_Users.Add(user)
                ' The account is joined to the application as well as to its user, so both of its
                ' relationships are set when the graph is added.
                application.aspnet_Membership.Add(account)
            Next
            ' Adding the application adds every detached object reachable from it, roles, users
            ' and accounts included, and one SaveChanges writes them all.
            context.AddToaspnet_Applications(application)
            context.SaveChanges()
        End Using

        Using context As New database(connection)
            For Each user In context.aspnet_Users.OrderBy(Function(u) u.UserName)
                Console.WriteLine("{0} <{1}> in {2}", user.UserName, user.aspnet_Membership.Email,
                    String.Join(", ", user.aspnet_Roles.Select(Function(r) r.RoleName)))
            Next
        End Using
    End Sub
End Module
