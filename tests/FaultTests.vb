' The rules that the jobs rest on: required values, foreign keys, and relationships of detached entities.
Public Class FaultTests
    <Fact>
    Sub RequiredPropertiesRefuseNothing()
        Dim user = NewUser(NewApplication("Shop"), "Ann")
        ' Setting a required property to Nothing throws at once, with no context involved, while
        ' the nullable MobileAlias below accepts it.
        Assert.Throws(Of ConstraintException)(Sub() user.UserName = Nothing)
        ' Email may be Nothing, so NewMembership succeeds and only the Password assignment throws.
        Assert.Throws(Of ConstraintException)(Sub() NewMembership(user, Nothing).Password = Nothing)
        user.MobileAlias = Nothing
    End Sub

    <Fact>
    Sub MembershipOfAMissingUserIsRefused()
        Using context As New database(Connect())
            Dim application = NewApplication("Shop")
            context.AddToaspnet_Applications(application)
            ' The application is saved first, so the user is the only row missing behind the
            ' account.
            context.SaveChanges()
            ' The new Guid used as the user id matches no aspnet_Users row, so saving this account
            ' must fail.
            context.AddToaspnet_Membership(aspnet_Membership.Createaspnet_Membership(application.ApplicationId, Guid.NewGuid(), "secret", 1, "salt", True, False, Day, Day, Day, Day, 0, Day, 0, Day))
            Assert.Throws(Of UpdateException)(Sub() context.SaveChanges())
        End Using
    End Sub

    <Fact>
    Sub DetachedRelationshipsAreSavedWithTheirEntities()
        Dim connection = Connect()
        Dim application = NewApplication("Shop")
        Dim role = NewRole(application, "Editors")
        Dim user = NewUser(application, "Ann")
        ' Adding the role on the user's side also puts the user into the role's collection, with
        ' no context yet, as the next assertion checks.
        user.aspnet_Roles.Add(role)
        Assert.Same(user, role.aspnet_Users.Single())
        Using context As New database(connection)
            ' Adding the user brings along its role and application, so all three are saved.
            context.AddToaspnet_Users(user)
            Assert.Same(role, user.aspnet_Roles.Single())
            context.SaveChanges()
            Assert.Same(user, role.aspnet_Users.Single())
        End Using
        Using context As New database(connection)
            Assert.Equal("Editors", context.aspnet_Users.Single().aspnet_Roles.Single().RoleName)
            Assert.Equal("Shop", context.aspnet_Roles.Single().aspnet_Applications.ApplicationName)
        End Using
    End Sub
End Class
