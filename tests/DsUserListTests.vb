''' <summary>dsUserList filled, navigated, searched and read back as a caller does.</summary>
Public Class DsUserListTests

    Private Shared Function AddUser(ByVal data As dsUserList, ByVal id As Integer, ByVal name As String, ByVal department As dsUserList.DepartmentsRow, ByVal role As dsUserList.RolesRow) As dsUserList.UsersRow
        ' The name supplies the user name, an upper-cased third value and the e-mail. The
        ' department and role rows are the parents; every other value is fixed.
        Return data.Users.AddUsersRow(id, name, name.ToUpper(), "Berg", "Engineer", name & "@example.org", "555", department, role, "N", "N",
                                      #3/1/2026#, #12/31/2026#, 0, #1/1/2026#, #2/1/2026#, "note", "N", #1/2/2026#, "lea", #1/3/2026#, "lea", "N")
    End Function

    ''' <summary>
    ''' Departments IT (1) and HR (2), roles 7 and 8; ann (IT, 7) and bob (HR, 8).
    ''' Group ALL (10) is the parent of DEV (20), both ways: DEV.ParentID and a hierarchy row ALL → DEV.
    ''' ann is in ALL and DEV, bob in ALL.
    ''' </summary>
    Private Shared Function Build() As dsUserList
        Dim data As New dsUserList()
        Dim it As dsUserList.DepartmentsRow = data.Departments.AddDepartmentsRow(1, "IT", "Information technology", "Servers", "Oslo", "N", 3, #1/2/2026#, "lea", #1/3/2026#, "lea")
        Dim hr As dsUserList.DepartmentsRow = data.Departments.AddDepartmentsRow(2, "HR", "Human resources", "People", "Bergen", "N", 1, #1/2/2026#, "lea", #1/3/2026#, "lea")
        ' A role row holds only its ID.
        Dim admin As dsUserList.RolesRow = data.Roles.AddRolesRow(7)
        Dim reader As dsUserList.RolesRow = data.Roles.AddRolesRow(8)
        Dim ann As dsUserList.UsersRow = AddUser(data, 1, "ann", it, admin)
        Dim bob As dsUserList.UsersRow = AddUser(data, 2, "bob", hr, reader)
        ' ALL has no parent, so its ParentID stays null.
        Dim all As dsUserList.UserGroupsRow = data.UserGroups.AddUserGroupsRow(10, "ALL", "All staff", "Everyone", Nothing, "Y", "N", #1/2/2026#, "lea", #1/3/2026#, "lea")
        ' Passing all as the parent sets DEV's ParentID to 10.
        Dim dev As dsUserList.UserGroupsRow = data.UserGroups.AddUserGroupsRow(20, "DEV", "Developers", "Writes code", all, "N", "N", #1/2/2026#, "lea", #1/3/2026#, "lea")
        ' Each map row links one user to one group, and the user-group pair is the key.
        data.UserGroupMap.AddUserGroupMapRow(ann, all)
        data.UserGroupMap.AddUserGroupMapRow(ann, dev)
        data.UserGroupMap.AddUserGroupMapRow(bob, all)
        ' The parent group comes first and becomes ParentGroupID; the child becomes ChildGroupID.
        data.UsersGroupsHierarchy.AddUsersGroupsHierarchyRow(all, dev)
        Return data
    End Function

    Private Shared Function GroupCodes(ByVal user As dsUserList.UsersRow) As String()
        ' The codes are sorted so the comparison does not depend on the order of the child rows.
        Return user.GetUserGroupMapRows().Select(Function(m) m.UserGroupsRow.UserGroupCode).OrderBy(Function(c) c).ToArray()
    End Function

    ''' <summary>Checks every relation of a filled dsUserList, from each side.</summary>
    Private Shared Sub AssertRelations(ByVal data As dsUserList)
        ' The same checks run on Build's rows and on the round-trip copy, so passing both shows
        ' that every relation survives the XML.
        Dim ann As dsUserList.UsersRow = data.Users.FindByUserID(1)
        Dim bob As dsUserList.UsersRow = data.Users.FindByUserID(2)
        Assert.Equal("Information technology", ann.DepartmentsRow.DepartmentName)
        Assert.Equal("Human resources", bob.DepartmentsRow.DepartmentName)
        Assert.Equal(7, ann.RolesRow.RoleID)
        Assert.Equal(8, bob.RolesRow.RoleID)
        Assert.Equal({"ALL", "DEV"}, GroupCodes(ann))
        Assert.Equal({"ALL"}, GroupCodes(bob))
        Assert.Same(ann, ann.DepartmentsRow.GetUsersRows().Single())
        Assert.Same(bob, bob.RolesRow.GetUsersRows().Single())

        Dim all As dsUserList.UserGroupsRow = data.UserGroups.FindByUserGroupID(10)
        Dim dev As dsUserList.UserGroupsRow = data.UserGroups.FindByUserGroupID(20)
        ' The names are sorted because the order of the map rows is not what is being tested.
        Assert.Equal({"ann", "bob"}, all.GetUserGroupMapRows().Select(Function(m) m.UsersRow.UserName).OrderBy(Function(n) n))
        Assert.Equal({"ann"}, dev.GetUserGroupMapRows().Select(Function(m) m.UsersRow.UserName))

        ' Sub-groups through ParentID, and the parent back.
        Assert.Same(dev, all.GetUserGroupsRows().Single())
        ' UserGroupsRowParent follows the group's self-relation through ParentID.
        Assert.Same(all, dev.UserGroupsRowParent)
        Assert.True(all.IsParentIDNull())
        Assert.Null(all.UserGroupsRowParent)
        Assert.Empty(dev.GetUserGroupsRows())

        ' The hierarchy row hangs under the parent group by ParentGroupID and under the child group by ChildGroupID.
        Dim link As dsUserList.UsersGroupsHierarchyRow = all.GetUsersGroupsHierarchyRowsByUserGroups_UsersGroupsHierarchy().Single()
        ' The same link row is reached from DEV through the relation with the 1 suffix, so one row
        ' serves both groups.
        Assert.Same(link, dev.GetUsersGroupsHierarchyRowsByUserGroups_UsersGroupsHierarchy1().Single())
        ' Each group sits on only one side of the link.
        Assert.Empty(all.GetUsersGroupsHierarchyRowsByUserGroups_UsersGroupsHierarchy1())
        Assert.Empty(dev.GetUsersGroupsHierarchyRowsByUserGroups_UsersGroupsHierarchy())
        ' Both IDs were copied from the parent rows passed to AddUsersGroupsHierarchyRow.
        Assert.Equal({10, 20}, {link.ParentGroupID, link.ChildGroupID})
        Assert.Same(all, link.UserGroupsRowByUserGroups_UsersGroupsHierarchy)
        Assert.Same(dev, link.UserGroupsRowByUserGroups_UsersGroupsHierarchy1)
    End Sub

    <Fact>
    Public Sub AddRowsThenNavigateEveryRelationBothWays()
        AssertRelations(Build())
    End Sub

    <Fact>
    Public Sub FindByKeysAndUserGroupMapKeyIsTheUserGroupPair()
        Dim data As dsUserList = Build()

        Assert.Equal("bob", data.Users.FindByUserID(2).UserName)
        Assert.Equal("DEV", data.UserGroups.FindByUserGroupID(20).UserGroupCode)
        Assert.Equal("HR", data.Departments.FindByDepartmentID(2).DepartmentCode)
        Assert.Null(data.Users.FindByUserID(3))

        ' The key's order is user ID first, then group ID.
        Dim annDev As dsUserList.UserGroupMapRow = data.UserGroupMap.FindByUserIDUserGroupID(1, 20)
        Assert.Equal("Developers", annDev.UserGroupsRow.UserGroupName)
        Assert.Equal("ann", annDev.UsersRow.UserName)
        ' Bob is not in DEV, so the pair (2, 20) finds nothing.
        Assert.Null(data.UserGroupMap.FindByUserIDUserGroupID(2, 20))

        ' The same user in the same group twice breaks the key; the same user in another group does not.
        Assert.Throws(Of ConstraintException)(Sub() data.UserGroupMap.AddUserGroupMapRow(data.Users.FindByUserID(1), data.UserGroups.FindByUserGroupID(10)))
        ' A new pair is allowed, taking Build's three map rows to four.
        data.UserGroupMap.AddUserGroupMapRow(data.Users.FindByUserID(2), data.UserGroups.FindByUserGroupID(20))
        Assert.Equal(4, data.UserGroupMap.Count)
    End Sub

    <Fact>
    Public Sub RowsAddedWithoutParentsLeaveTheLinksEmpty()
        Dim data As dsUserList = Build()

        ' With Nothing for the department and the role, both link columns stay null.
        Dim guest As dsUserList.UsersRow = AddUser(data, 3, "guest", Nothing, Nothing)
        Assert.True(guest.IsDepartmentIDNull())
        Assert.True(guest.IsRoleIDNull())
        Assert.Null(guest.DepartmentsRow)
        Assert.Null(guest.RolesRow)
        Assert.Empty(guest.GetUserGroupMapRows())

        ' With both parents Nothing, both group columns are null, and reading ChildGroupID throws
        ' below.
        Dim loose As dsUserList.UsersGroupsHierarchyRow = data.UsersGroupsHierarchy.AddUsersGroupsHierarchyRow(Nothing, Nothing)
        Assert.True(loose.IsParentGroupIDNull())
        Assert.Null(loose.UserGroupsRowByUserGroups_UsersGroupsHierarchy1)
        Assert.Throws(Of StrongTypingException)(Function() loose.ChildGroupID)
    End Sub

    <Fact>
    Public Sub WriteXmlReadXmlKeepsRowsTypesNullsAndRelations()
        Dim data As dsUserList = Build()
        ' Bob's comment is set to null so the round trip's handling of nulls can be checked.
        data.Users.FindByUserID(2).SetUserCommentNull()

        Dim copy As dsUserList = DataSetsTests.RoundTrip(data)

        ' The counts match exactly what Build created: 2, 2, 2, 2, 3 and 1.
        Assert.Equal({2, 2, 2, 2, 3, 1}, {copy.Departments.Count, copy.Roles.Count, copy.Users.Count, copy.UserGroups.Count, copy.UserGroupMap.Count, copy.UsersGroupsHierarchy.Count})
        AssertRelations(copy)
        Dim ann As dsUserList.UsersRow = copy.Users.FindByUserID(1)
        Assert.Equal(#12/31/2026#, ann.UserExpiresDate)
        Assert.Equal("note", ann.UserComment)
        Assert.True(copy.Users.FindByUserID(2).IsUserCommentNull())
        ' The ID columns stay Integer after the round trip because the typed schema supplies their
        ' types.
        Assert.Equal(GetType(Integer), copy.UsersGroupsHierarchy.ChildGroupIDColumn.DataType)
        Assert.Equal(GetType(Integer), copy.Roles.RoleIDColumn.DataType)
    End Sub

End Class
