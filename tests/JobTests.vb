' One test a job of the library, each on a fresh in-memory aspnetdb, read back through a second context.
Public Class JobTests
    <Fact>
    Sub EveryEntitySetQueries()
        Using context As New database(Connect())
            ' Reflection picks each property of database whose type is built from ObjectSet(Of );
            ' comparing generic definitions matches sets of any entity type.
            Dim sets = GetType(database).GetProperties().Where(Function(p) p.PropertyType.IsGenericType AndAlso
                p.PropertyType.GetGenericTypeDefinition() Is GetType(ObjectSet(Of )))
            ' The count pins the number of entity sets, so adding or removing one in the model
            ' breaks this test until the number changes.
            Assert.Equal(19, sets.Count())
            For Each entitySet In sets
                ' Enumerating a set runs its query against the empty store; the non-generic
                ' IEnumerable cast is needed because the element type differs per set.
                Assert.Empty(CType(entitySet.GetValue(context), IEnumerable).Cast(Of Object)())
            Next
        End Using
    End Sub

    <Fact>
    Sub ApplicationsAreSavedWithTheirUsersAndRoles()
        Dim connection = Connect()
        ' Each application gets one user and two roles named after it, so rows of the two
        ' applications cannot be mixed up.
        Dim applications = {NewApplication("Shop"), NewApplication("Blog")}
        For Each application In applications
            NewUser(application, application.ApplicationName & "Admin")
            NewRole(application, application.ApplicationName & "Editors")
            NewRole(application, application.ApplicationName & "Readers")
        Next
        ' Save attaches both graphs in one context; users and roles come along through the
        ' applications' collections.
        Save(connection, applications)
        Using context As New database(connection)
            ' NewApplication lowercases the name, so "Shop" is found through "shop".
            Dim shop = context.aspnet_Applications.Single(Function(a) a.LoweredApplicationName = "shop")
            Assert.Equal(2, context.aspnet_Applications.Count())
            Assert.Equal("ShopAdmin", shop.aspnet_Users.Single().UserName)
            ' Sorting makes the comparison independent of the order in which the store returns the
            ' roles.
            Assert.Equal({"ShopEditors", "ShopReaders"}, shop.aspnet_Roles.Select(Function(r) r.RoleName).OrderBy(Function(n) n))
        End Using
    End Sub

    <Fact>
    Sub MembershipAccountsAreReadChangedAndDeleted()
        Dim connection = Connect()
        Dim application = NewApplication("Shop")
        NewMembership(NewUser(application, "Ann"), "ann@example.com")
        NewMembership(NewUser(application, "Bob"), "bob@example.com")
        ' Each account is reachable from the application both through its user and through the
        ' application's membership collection.
        Save(connection, application)
        Using context As New database(connection)
            Dim ann = context.aspnet_Users.Single(Function(u) u.UserName = "Ann")
            Assert.Equal("ann@example.com", ann.aspnet_Membership.Email)
            ' An update to Ann's account and a delete of Bob's are written by the same
            ' SaveChanges.
            ann.aspnet_Membership.IsLockedOut = True
            context.DeleteObject(context.aspnet_Users.Single(Function(u) u.UserName = "Bob").aspnet_Membership)
            context.SaveChanges()
        End Using
        Using context As New database(connection)
            ' Only Ann's account is left, so Single finds it and shows the lock-out flag was
            ' stored.
            Assert.True(context.aspnet_Membership.Single().IsLockedOut)
            ' Bob's user row outlives the deleted account; only its membership navigation comes
            ' back empty.
            Assert.Null(context.aspnet_Users.Single(Function(u) u.UserName = "Bob").aspnet_Membership)
        End Using
    End Sub

    <Fact>
    Sub UsersInRolesAreLinkedFromBothEnds()
        Dim connection = Connect()
        Dim application = NewApplication("Shop")
        NewRole(application, "Editors")
        NewRole(application, "Readers")
        NewUser(application, "Ann")
        NewUser(application, "Bob")
        Save(connection, application)
        Using context As New database(connection)
            Dim roles = context.aspnet_Roles.ToList()
            Dim ann = context.aspnet_Users.Single(Function(u) u.UserName = "Ann")
            ' Ann is linked to both roles from the user side, while Bob is linked to Readers from
            ' the role side below; both kinds of link must be saved.
            For Each role In roles
                ann.aspnet_Roles.Add(role)
            Next
            roles.Single(Function(r) r.RoleName = "Readers").aspnet_Users.Add(context.aspnet_Users.Single(Function(u) u.UserName = "Bob"))
            context.SaveChanges()
        End Using
        Using context As New database(connection)
            Dim user = context.aspnet_Users.Single(Function(u) u.UserName = "Ann")
            ' Ann reads back two roles and Readers two users, Ann and Bob, so links made from
            ' either end were stored.
            Assert.Equal(2, user.aspnet_Roles.Count)
            Assert.Equal(2, context.aspnet_Roles.Single(Function(r) r.RoleName = "Readers").aspnet_Users.Count)
            ' Removing the role from Ann's collection drops only the link; the role itself stays.
            user.aspnet_Roles.Remove(user.aspnet_Roles.Single(Function(r) r.RoleName = "Editors"))
            context.SaveChanges()
        End Using
        Using context As New database(connection)
            Assert.Equal("Readers", context.aspnet_Users.Single(Function(u) u.UserName = "Ann").aspnet_Roles.Single().RoleName)
            ' Editors was linked to Ann alone, so after the removal it has no users.
            Assert.Empty(context.aspnet_Roles.Single(Function(r) r.RoleName = "Editors").aspnet_Users)
        End Using
    End Sub

    <Fact>
    Sub ProfilesKeepTheirValues()
        Dim connection = Connect()
        Dim application = NewApplication("Shop")
        For Each name In {"Ann", "Bob"}
            ' Each profile is tied to its user by setting the navigation property, so it is saved
            ' with the user when the application is saved.
            NewUser(application, name).aspnet_Profile = aspnet_Profile.Createaspnet_Profile(Guid.Empty, "Theme:S:0:4:Age:B:0:2:", name & "Dark", {1, 2, 255}, Day)
        Next
        Save(connection, application)
        Using context As New database(connection)
            Dim profile = context.aspnet_Users.Single(Function(u) u.UserName = "Bob").aspnet_Profile
            Assert.Equal("Theme:S:0:4:Age:B:0:2:", profile.PropertyNames)
            Assert.Equal("BobDark", profile.PropertyValuesString)
            ' The byte array, including the top value 255, must come back unchanged, as must both
            ' strings.
            Assert.Equal(New Byte() {1, 2, 255}, profile.PropertyValuesBinary)
            Assert.Equal(2, context.aspnet_Profile.Count())
        End Using
    End Sub

    <Fact>
    Sub PersonalizationIsReadThroughPaths()
        Dim connection = Connect()
        Dim application = NewApplication("Shop")
        Dim ann = NewUser(application, "Ann")
        For Each name In {"~/default.aspx", "~/cart.aspx"}
            ' Each path belongs to the application through its collection, and its all-users row
            ' is created with the path's own id.
            Dim path = aspnet_Paths.Createaspnet_Paths(application.ApplicationId, Guid.NewGuid(), name, name)
            application.aspnet_Paths.Add(path)
            path.aspnet_PersonalizationAllUsers = aspnet_PersonalizationAllUsers.Createaspnet_PersonalizationAllUsers(path.PathId, {7}, Day)
            ' The per-user row gets its own id and is joined to Ann and to the path only through
            ' navigation properties.
            Dim own = aspnet_PersonalizationPerUser.Createaspnet_PersonalizationPerUser(Guid.NewGuid(), {8, 9}, Day)
            own.aspnet_Users = ann
            path.aspnet_PersonalizationPerUser.Add(own)
        Next
        Save(connection, application)
        Using context As New database(connection)
            ' Paths are reached from the only application; every path was given the same single
            ' byte 7 as shared settings.
            Dim cart = context.aspnet_Applications.Single().aspnet_Paths.Single(Function(p) p.Path = "~/cart.aspx")
            Assert.Equal(New Byte() {7}, cart.aspnet_PersonalizationAllUsers.PageSettings)
            Assert.Equal("Ann", cart.aspnet_PersonalizationPerUser.Single().aspnet_Users.UserName)
            ' Ann holds one per-user row for each of the two paths.
            Assert.Equal(2, context.aspnet_Users.Single().aspnet_PersonalizationPerUser.Count)
        End Using
    End Sub

    <Fact>
    Sub SchemaVersionsAreKeyedByFeatureAndVersion()
        Dim connection = Connect()
        Using context As New database(connection)
            ' The two rows share the feature and differ in version and in which one is current;
            ' both are saved.
            context.AddToaspnet_SchemaVersions(aspnet_SchemaVersions.Createaspnet_SchemaVersions("membership", "1", False))
            context.AddToaspnet_SchemaVersions(aspnet_SchemaVersions.Createaspnet_SchemaVersions("membership", "2", True))
            context.SaveChanges()
        End Using
        Using context As New database(connection)
            ' Filtering on the feature and the current flag picks out version "2".
            Assert.Equal("2", context.aspnet_SchemaVersions.Single(Function(v) v.Feature = "membership" AndAlso v.IsCurrentVersion).CompatibleSchemaVersion)
            Assert.Equal(2, context.aspnet_SchemaVersions.Count())
        End Using
    End Sub

    <Fact>
    Sub WebEventsKeepTheirDecimalCounters()
        Dim connection = Connect()
        Using context As New database(connection)
            ' 9999999999999999999 exceeds the Long maximum of 9223372036854775807, so the counter
            ' reads back exactly only if it is stored as a decimal wider than 64 bits.
            For Each sequence In {1D, 9999999999999999999D}
                ' The event id is the sequence padded with zeros to 32 characters, so 1 becomes 31
                ' zeros then "1", and the two ids differ.
                context.AddToaspnet_WebEvent_Events(aspnet_WebEvent_Events.Createaspnet_WebEvent_Events(
                    sequence.ToString().PadLeft(32, "0"c), Day, Day, "System.Web.Management.WebHeartbeatEvent", sequence, 3, 1005, 0, "host"))
            Next
            context.SaveChanges()
        End Using
        Using context As New database(connection)
            ' Ordering by the decimal sequence, descending, puts the larger value first.
            Dim last = context.aspnet_WebEvent_Events.OrderByDescending(Function(e) e.EventSequence).First()
            Assert.Equal(9999999999999999999D, last.EventSequence)
            Assert.Equal(3D, last.EventOccurrence)
            Assert.Equal(2, context.aspnet_WebEvent_Events.Count())
        End Using
    End Sub

    <Fact>
    Sub ViewsReadBackWhatTheyHold()
        Dim connection = Connect()
        Dim id = Guid.NewGuid()
        Using context As New database(connection)
            ' Each view set is filled directly with one row and saved like a table; a single Guid
            ' fills every id column, so each read-back compares with id.
            context.AddTovw_aspnet_Applications(vw_aspnet_Applications.Createvw_aspnet_Applications("Shop", "shop", id))
            context.AddTovw_aspnet_MembershipUsers(vw_aspnet_MembershipUsers.Createvw_aspnet_MembershipUsers(id, 1, True, False, Day, Day, Day, Day, 0, Day, 0, Day, id, "Ann", False, Day))
            context.AddTovw_aspnet_Profiles(vw_aspnet_Profiles.Createvw_aspnet_Profiles(id, Day))
            context.AddTovw_aspnet_Roles(vw_aspnet_Roles.Createvw_aspnet_Roles(id, id, "Editors", "editors"))
            context.AddTovw_aspnet_Users(vw_aspnet_Users.Createvw_aspnet_Users(id, id, "Ann", "ann", False, Day))
            ' Bob gets a new Guid in the second position, so his row differs from Ann's, which has
            ' id there.
            context.AddTovw_aspnet_Users(vw_aspnet_Users.Createvw_aspnet_Users(id, Guid.NewGuid(), "Bob", "bob", False, Day))
            context.AddTovw_aspnet_UsersInRoles(vw_aspnet_UsersInRoles.Createvw_aspnet_UsersInRoles(id, id))
            context.AddTovw_aspnet_WebPartState_Paths(vw_aspnet_WebPartState_Paths.Createvw_aspnet_WebPartState_Paths(id, id, "~/a.aspx", "~/a.aspx"))
            context.AddTovw_aspnet_WebPartState_Shared(vw_aspnet_WebPartState_Shared.Createvw_aspnet_WebPartState_Shared(id, Day))
            context.AddTovw_aspnet_WebPartState_User(vw_aspnet_WebPartState_User.Createvw_aspnet_WebPartState_User(Day))
            context.SaveChanges()
        End Using
        Using context As New database(connection)
            Assert.Equal("Shop", context.vw_aspnet_Applications.Single().ApplicationName)
            Assert.Equal("Ann", context.vw_aspnet_MembershipUsers.Single().UserName)
            Assert.Equal(id, context.vw_aspnet_Profiles.Single().UserId)
            Assert.Equal("Editors", context.vw_aspnet_Roles.Single().RoleName)
            Assert.Equal({"Ann", "Bob"}, context.vw_aspnet_Users.OrderBy(Function(u) u.UserName).Select(Function(u) u.UserName))
            Assert.Equal(id, context.vw_aspnet_UsersInRoles.Single().RoleId)
            Assert.Equal("~/a.aspx", context.vw_aspnet_WebPartState_Paths.Single().Path)
            Assert.Equal(id, context.vw_aspnet_WebPartState_Shared.Single().PathId)
            ' Day is a fixed value, so the date can be compared exactly.
            Assert.Equal(Day, context.vw_aspnet_WebPartState_User.Single().LastUpdatedDate)
        End Using
    End Sub
End Class
