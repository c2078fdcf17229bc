' Drives the Utilities, Security, SMS, custom-property, transfer, archive, queue and documentation
' screens of the running site over HTTP, then checks their effects straight in the database. Each
' test makes its own rows under unique names through the helpers at the end.
' NewGroupWithAllRights, NewUser and SignIn build groups, users and sessions through the site's
' own screens, while NewFamily, NewSpecialist and Sql write rows directly with parameterised SQL.
' Administrator calls go through the fixture's Post and GetPage, and a test user's calls through
' Fetch with the CookieContainer that SignIn returns. Tests that change shared system options or
' shared rows put them back in a Finally block.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Data.Entity.Core.EntityClient
Imports CAREData
Imports OfficeOpenXml

''' <summary>
''' The Utilities, Security and Documentation screens over HTTP on the shared started site, reached by address behind
''' the expired licence, with rows the tests make; and the rules they rest on: a right granted or withdrawn, a refused
''' import row, the SMS status callback.
''' </summary>
<Collection("Site")>
Public Class UtilitiesScreenTests
    ''' <summary>
    ''' The fixture shared by the "Site" collection; the tests run against one site and one
    ''' database, so every row they make carries a unique name or ID rather than relying on a clean
    ''' state.
    ''' </summary>
    Private ReadOnly Site As SiteFixture

    ''' <summary>
    ''' xUnit passes the collection's single fixture instance to each test class instance, so state
    ''' written by one test is visible to the next.
    ''' </summary>
    Public Sub New(site As SiteFixture)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub ARightGrantedOrWithdrawnChangesWhatAUserMayDo()
        ' The same UniqueText prefix pattern is used for every group, user and logon so that
        ' repeated runs never meet a name another test already used.
        Dim groupName = "group" & TestData.UniqueText()
        Site.Post("/Utilities/Group/NewGroup", "groupName", groupName, "DisplayLicenseExpirationNotice", "false")
        Assert.Contains(">" & groupName & "</option>", Site.GetPage("/Utilities/Security"))
        ' GrantAll, posted by the administrator, gives the new group every right and answers
        ' "True".
        Assert.Equal("True", Site.Post("/Utilities/Security/GrantAll", "groupName", groupName))
        ' Sql returns the first column of the first row, boxed, hence the CInt around it.
        Dim groupID = CInt(Sql("SELECT ""GroupID"" FROM ""tlkpGroup"" WHERE ""GroupName"" = @p0", groupName))
        Dim logon = NewUser(groupID, Nothing)
        Dim session = SignIn(logon, "Passw0rd1")
        Dim securityForm = Sql("SELECT ""ObjectID"" FROM ""tlkpObject"" WHERE ""CARENETObjectName"" = 'SecurityForm'").ToString()
        ' Each call re-posts GrantAll in the new user's own session, so its answer reflects that
        ' user's current rights: "True" while the group can Edit SecurityForm, "False" once that
        ' right is off.
        Dim grantAll = Function() Site.Fetch(session, "/Utilities/Security/GrantAll", SiteFixture.Form("groupName", groupName))

        Assert.Equal("True", grantAll())
        ' ToggleProperty flips the right and answers its new state, so the two toggles must come
        ' in a pair: the first turns Edit off (the group had it from GrantAll), the second turns
        ' it back on.
        Assert.Contains("Edit False", Site.Post("/Utilities/Security/ToggleProperty", "ObjectID", securityForm, "propertyType", "Edit", "GroupID", groupID.ToString()))
        Assert.Equal("False", grantAll())
        Assert.Contains("Edit True", Site.Post("/Utilities/Security/ToggleProperty", "ObjectID", securityForm, "propertyType", "Edit", "GroupID", groupID.ToString()))
        Assert.Equal("True", grantAll())
    End Sub

    <Fact>
    Public Sub GroupScreensCopyRightsAndTheSecurityAreaUpdatesOne()
        Dim groupName = "group" & TestData.UniqueText()
        ' This group is made through the Security area's NewGroup rather than the Utilities one,
        ' so both group screens are exercised.
        Site.Post("/Security/Group/NewGroup", "groupName", groupName, "DisplayLicenseExpirationNotice", "false")
        Dim groupID = CInt(Sql("SELECT ""GroupID"" FROM ""tlkpGroup"" WHERE ""GroupName"" = @p0", groupName))
        ' Group 1 is the group an Administrator-role user lands in (see the new-user test), so its
        ' rights are copied onto the new group.
        Assert.Equal("True", Site.Post("/Utilities/Group/CopyGroupRights", "GroupsFrom", "1", "GroupsTo", groupID.ToString()))
        ' The start of the group's JSON entry; both group lists must carry the same ID and Name
        ' pair.
        Dim listed = "{""ID"":" & groupID & ",""Name"":""" & groupName & """"
        Assert.Contains(listed, Site.GetPage("/Utilities/Security/Groups"))
        Assert.Contains(listed, Site.GetPage("/Security/Group/Groups"))
        ' The licence already stored is posted back, so the update path runs while the licence
        ' itself stays as it was.
        Dim licence = Sql("SELECT ""Value"" FROM ""tblSystemSetup"" WHERE ""Field"" = 'LicenseNo'").ToString()
        Assert.Contains("The license has been successfully updated!", Site.Post("/Utilities/Security/UpdateLicense", "LicenseNo", licence))
        Dim show = Site.GetPage("/Security/Group/Show?rolename=" & groupName)
        Assert.Contains("<h2>Security</h2>", show)
        ' ORDER BY 1 LIMIT 1 picks the lowest SecurityID of the copied rights, so the test works
        ' on one definite row; with no copied rights Sql would return Nothing and ToString would
        ' throw.
        Dim right = Sql("SELECT ""SecurityID"" FROM ""tlnkSecurity"" WHERE ""GroupID"" = @p0 ORDER BY 1 LIMIT 1", groupID).ToString()
        ' The rights table's forms post (with the page's anti-forgery token); a plain GET changes nothing.
        Assert.Equal("The update worked", CallForm(Site, show.Substring(show.IndexOf("<table id=""Permissions"">")), "Group/Update", "checked", "false", "type", "View", "value", right))
        ' The posted form set CanView to false for that right.
        Assert.False(CBool(Sql("SELECT ""CanView"" FROM ""tlnkSecurity"" WHERE ""SecurityID"" = @p0", CInt(right))))
        ' The same change sent as a GET with checked=true leaves CanView false, showing the GET is
        ' not acted on.
        Site.GetPage("/Security/Group/Update?checked=true&type=View&value=" & right)
        Assert.False(CBool(Sql("SELECT ""CanView"" FROM ""tlnkSecurity"" WHERE ""SecurityID"" = @p0", CInt(right))))
    End Sub

    ''' <summary>Any group's rights show on the Security page (its script running), whose group and user forms
    ''' open in place and call their actions from it; their checks refuse another group's name.</summary>
    <Fact>
    Public Sub TheSecurityPageShowsAnyGroupAndOpensItsFormsInPlace()
        Dim groupName = "group" & TestData.UniqueText()
        Site.Post("/Utilities/Group/NewGroup", "groupName", groupName, "DisplayLicenseExpirationNotice", "false")
        Dim groupID = CInt(Sql("SELECT ""GroupID"" FROM ""tlkpGroup"" WHERE ""GroupName"" = @p0", groupName))
        ' NewUser returns the logon, and its UserID is read back for the forms' hidden id fields.
        Dim userID = Sql("SELECT ""UserID"" FROM ""tlkpUser"" WHERE ""Logon"" = @p0", NewUser(groupID, Nothing))
        Dim page = Site.GetPage("/Utilities/Security?groupName=" & groupName)
        Assert.Contains("<h3>Group " & groupName & "</h3>", page)
        Assert.Contains("src=""/Scripts/care.js""", page)
        Assert.Contains("<form data-call method=""get"" action=""/Utilities/Group/NewGroup"">", page)
        Assert.Contains("<form data-call method=""get"" action=""/Utilities/Group/CopyGroupRights"">", page)
        Assert.Contains("<form data-call method=""get"" action=""/Utilities/Security/MaxActiveUsersReached"">", page)
        Assert.Contains("""maxActiveUsersReached"":", Site.GetPage("/Utilities/Security/MaxActiveUsersReached"))
        Assert.Contains($"<form data-call method=""get"" action=""/Utilities/Security/UserSettings""><input type=""hidden"" name=""id"" value=""{userID}"" />", page)
        ' The user's settings, opened in place, refuse another user's logon before they are saved (the users' UserExists), not its own.
        Dim settings = Site.GetPage("/Utilities/Security/UserSettings?id=" & userID.ToString())
        ' Another user's logon, admin, is reported as taken ("true"); with no Logon given the
        ' check answers "false", so the user's own settings are not refused.
        Assert.Equal("true", CallCheck(Site, settings, "Group/UserSettings", "UserExists", "Logon", "admin"))
        Assert.Equal("false", CallCheck(Site, settings, "Group/UserSettings", "UserExists"))
        Assert.Contains($"<form data-call method=""get"" action=""/Utilities/Group/Edit""><input type=""hidden"" name=""Id"" value=""{groupID}"" />", page)
        ' A name another group has is refused on New and Edit: each form names GroupExists, which care.js calls before it posts.
        Dim Check = Function(fragment As String, query As String) Site.GetPage(Regex.Match(fragment, "data-checks='\[\{""url"":""([^""]+GroupExists)""").Groups(1).Value & query).ToLower()
        Dim edit = Site.GetPage("/Utilities/Group/Edit?Id=" & groupID)
        Assert.Contains("<form data-call method=""post"" action=""/Utilities/Group/Edit""", edit)
        ' Asked from the Edit form with the group's own Id, another group's name (Administrator)
        ' is taken, but the group's own name is not.
        Assert.Equal("true", Check(edit, "?groupName=Administrator&Id=" & groupID))
        Assert.Equal("false", Check(edit, "?groupName=" & groupName & "&Id=" & groupID))
        ' From the New form (Id 0) the group's existing name counts as taken.
        Assert.Equal("true", Check(Site.GetPage("/Utilities/Group/NewGroup"), "?groupName=" & groupName & "&Id=0"))
        ' Renaming by appending "e" keeps the name unique, and the next line reads it back from
        ' tlkpGroup.
        Assert.Equal("True", Site.Post("/Utilities/Group/Edit", "Id", groupID.ToString(), "Name", groupName & "e", "DisplayLicenseExpirationNotice", "false"))
        Assert.Equal(groupName & "e", Sql("SELECT ""GroupName"" FROM ""tlkpGroup"" WHERE ""GroupID"" = @p0", groupID))
    End Sub

    ''' <summary>The Security area's page opens its new user, group, copy and user forms in place; a new user of a
    ''' group joins it and the Default role.</summary>
    <Fact>
    Public Sub TheSecurityAreaOpensItsFormsInPlaceAndAddsAUser()
        Dim page = Site.GetPage("/Security/Group/Show?rolename=Administrator")
        ' The four forms the Show page must carry: the new-user form carries the role in a hidden
        ' field, and the user-settings form carries user 1's id.
        For Each action In {"NewUser""><input type=""hidden"" name=""rolename"" value=""Administrator"" />", "NewGroup"">", "CopyGroupRights"">", "UserSettings""><input type=""hidden"" name=""id"" value=""1"" />"}
            Assert.Contains("<form data-call method=""get"" action=""/Security/Group/" & action, page)
        Next
        Assert.Contains("<form data-call method=""post"" action=""/Security/Group/NewUser"">", Site.GetPage("/Security/Group/NewUser?rolename=Administrator"))
        Dim logon = "user" & TestData.UniqueText()
        ' ForcePasswordChange false and PasswordExpirationDays 0 let the new user sign in straight
        ' away with the posted password.
        Assert.Equal("True", Site.Post("/Security/Group/NewUser", "Role", "Administrator", "UserName", logon, "Password", "Passw0rd1", "Firstname", "New",
                                       "Lastname", logon, "ForcePasswordChange", "false", "PasswordExpirationDays", "0"))
        ' The Administrator role puts the user in group 1.
        Assert.Equal(1, CInt(Sql("SELECT ""GroupID"" FROM ""tlkpUser"" WHERE ""Logon"" = @p0", logon)))
        ' SignIn asserts the Dashboard, so reaching it proves the new user can sign in.
        SignIn(logon, "Passw0rd1")
    End Sub

    <Fact>
    Public Sub AGroupWithUsersIsNotDeleted()
        ' NewGroupWithAllRights gives the group rights rows, so there is something to count before
        ' and after the delete.
        Dim groupID = NewGroupWithAllRights()
        Dim logon = NewUser(groupID, Nothing)
        ' The count before the delete is compared after it, so any partial removal of the group's
        ' rights would show.
        Dim rights = Sql("SELECT count(*) FROM ""tlnkSecurity"" WHERE ""GroupID"" = @p0", groupID)

        ' The database refuses the group while a user is in it: the group keeps its rights, and its user still signs in.
        Site.Post("/Utilities/Security/DeleteGroup", "id", groupID.ToString())
        Assert.Equal(rights, Sql("SELECT count(*) FROM ""tlnkSecurity"" WHERE ""GroupID"" = @p0", groupID))
        SignIn(logon, "Passw0rd1")
        ' Without its user it goes.
        Sql("UPDATE ""tlkpUser"" SET ""GroupID"" = 1 WHERE ""Logon"" = @p0", logon)
        Assert.Equal("true", Site.Post("/Utilities/Security/DeleteGroup", "id", groupID.ToString()))
        ' count(*) comes back as a 64-bit value, hence 0L.
        Assert.Equal(0L, Sql("SELECT count(*) FROM ""tlkpGroup"" WHERE ""GroupID"" = @p0", groupID))
    End Sub

    ''' <summary>An encoded password (StrEncode's output holds any character, 0 too) is saved for a new user on each of
    ''' twenty tries, and such a value is read back as it was written.</summary>
    <Fact>
    Public Sub EncodedPasswordsAreSavedEveryTimeAndReadBackEqual()
        Dim tag = TestData.UniqueText()
        ' Twenty users, each with its own logon and password, share the last name "Enc" plus the
        ' tag, which the count below uses to find exactly them.
        For i = 1 To 20
            Assert.Equal("True", Site.Post("/Security/Group/NewUser", "Role", "Administrator", "UserName", "enc" & i & tag, "Password", "Pw" & i & tag, "Firstname", "New",
                                           "Lastname", "Enc" & tag, "ForcePasswordChange", "false", "PasswordExpirationDays", "0"))
        Next
        ' All twenty must have a stored password.
        Assert.Equal(20L, CLng(Sql("SELECT count(*) FROM ""tlkpUser"" WHERE ""LastName"" = @p0 AND ""Password"" IS NOT NULL", "Enc" & tag)))
        Dim encoded = ""
        ' StrEncode is called again until one of its outputs holds character 0, so the round trip
        ' below covers that character.
        Do Until encoded.Contains(ChrW(0))
            encoded = Global.CAREWeb.Utilities.StrEncode("Pw" & tag, 1, 1, True)
        Loop
        Dim logon = "enc1" & tag
        Using db As New CAREEntities
            ' The value is written through one entity context and read back through a fresh one,
            ' so the comparison sees what the database stored and not the first context's copy.
            db.Users.Single(Function(u) u.Logon = logon).Password = encoded
            db.SaveChanges()
        End Using
        Using db As New CAREEntities
            Assert.Equal(encoded, db.Users.Single(Function(u) u.Logon = logon).Password)
        End Using
    End Sub

    ''' <summary>A user who has signed in (its preferences) and has a division is deleted on either security screen,
    ''' with them; a user the audit log names is refused.</summary>
    <Fact>
    Public Sub AUserIsDeletedWithItsPreferencesAndDivisionsUnlessTheAuditLogNamesIt()
        ' The sum of the user's rows in three tables: the user row, its preferences and its
        ' divisions; zero means all three are gone.
        Dim own = "SELECT (SELECT count(*) FROM ""tlkpUser"" WHERE ""UserID"" = @p0) + (SELECT count(*) FROM ""tlkpUserPreference"" WHERE ""UserID"" = @p0) + " &
                  "(SELECT count(*) FROM ""tlnkUserDivision"" WHERE ""UserID"" = @p0)"
        ' Three users in group 1: two to delete on the two screens and one for the audit-log
        ' refusal.
        Dim users = Enumerable.Range(0, 3).Select(Function(i) NewUser(1, Nothing)).ToList()
        Dim ids = users.Select(Function(logon) CInt(Sql("SELECT ""UserID"" FROM ""tlkpUser"" WHERE ""Logon"" = @p0", logon))).ToList()
        For i = 0 To 2
            SignIn(users(i), "Passw0rd1")
            Sql("INSERT INTO ""tlnkUserDivision"" (""UserID"", ""DivisionID"") VALUES (@p0, 1)", ids(i))
            ' After signing in and the extra division row, each user's total must exceed 2, so a
            ' delete has more than the user row to remove.
            Assert.True(CLng(Sql(own, ids(i))) > 2)
        Next
        ' The two screens take the id under different names (id and userid) and answer
        ' differently: "true" and "User deleted.".
        Assert.Equal("true", Site.Post("/Utilities/Security/DeleteUser", "id", ids(0).ToString()))
        Assert.Equal("User deleted.", Site.Post("/Security/Group/DeleteUser", "userid", ids(1).ToString()))
        ' Both deleted users' totals added together must be zero.
        Assert.Equal(0L, CLng(Sql(own, ids(0))) + CLng(Sql(own, ids(1))))

        ' The audit-log function records an entry naming the third user; from then on that user's
        ' delete is refused, and its row stays.
        Sql("SELECT ""sinsAuditLog""(@p0, 'Family', 'Edit')", ids(2))
        Assert.Equal("User has added data to system and cannot be deleted.", Site.Post("/Utilities/Security/DeleteUser", "id", ids(2).ToString()))
        Assert.Equal(1L, CLng(Sql("SELECT count(*) FROM ""tlkpUser"" WHERE ""UserID"" = @p0", ids(2))))
    End Sub

    <Fact>
    Public Sub UsersAreFoundAndTheirLocksCleared()
        Dim logon = NewUser(1, Nothing)
        ' The users' page renders its search (ShowSearch), which finds the user.
        Dim users = Site.GetPage("/Utilities/User")
        Assert.Contains("<form data-call novalidate=""novalidate"" method=""get"" action=""/Utilities/User/Search"">", users)
        ' CallForm fills and sends the page's Search form with the user name; the result lists the
        ' logon as a link.
        Assert.Contains(">" & logon & "</a>", CallForm(Site, users, "User/Search", "UserName", logon))
        ' A logon in use is refused before the new user is saved (UserExists, called by care.js as the Add form names it).
        Dim add = Site.GetPage("/Utilities/User/Add")
        ' The logon just made is reported as taken, and the same logon with "x" appended is not.
        Assert.Equal("true", CallCheck(Site, add, "User/Create", "UserExists", "Logon", logon))
        Assert.Equal("false", CallCheck(Site, add, "User/Create", "UserExists", "Logon", logon & "x"))
        Dim userID = CInt(Sql("SELECT ""UserID"" FROM ""tlkpUser"" WHERE ""Logon"" = @p0", logon))
        ' A lock row is written straight to tsysLock for the user, shown on the user's page, then
        ' removed through DeleteLock by item and user.
        Sql("INSERT INTO ""tsysLock"" (""Item"", ""Locked"", ""UserID"") VALUES (@p0, true, @p1)", "lock" & logon, userID)
        Assert.Contains("lock" & logon, Site.GetPage("/Utilities/User/Show/" & userID))
        Site.Post("/Utilities/User/DeleteLock", "Items", "lock" & logon, "SelectedUserID", userID.ToString())
        Assert.Equal(0L, Sql("SELECT count(*) FROM ""tsysLock"" WHERE ""UserID"" = @p0", userID))
        ' The new user's form shows the typed password's strength.
        Assert.Matches("^\{""pswdStrength"":[1-9]", Site.Fill(Site.GetPage("/Utilities/User/Add"), "Password", "Passw0rd!x"))
    End Sub

    ''' <summary>A user whose group holds the seeded right "DATA All Divisions" is refused a family of a division
    ''' not set on the user, with the code's message, and sees it once the users screen gives the user that division.</summary>
    <Fact>
    Public Sub AUserSeesTheDivisionsSetOnTheUser()
        Dim groupName = "group" & TestData.UniqueText()
        Site.Post("/Utilities/Group/NewGroup", "groupName", groupName, "DisplayLicenseExpirationNotice", "false")
        Site.Post("/Utilities/Security/GrantAll", "groupName", groupName)
        ' The user's group holds every right, and NewUser has given the user division 1 only.
        Dim logon = NewUser(CInt(Sql("SELECT ""GroupID"" FROM ""tlkpGroup"" WHERE ""GroupName"" = @p0", groupName)), Nothing)
        Dim session = SignIn(logon, "Passw0rd1")
        ' A fresh division and a family in it, outside the user's division 1, so the user's first
        ' view of the family is refused.
        Dim divisionID = CInt(Sql("INSERT INTO ""tlkpDivision"" (""DivisionCode"", ""Division"", ""ReferenceNumberRequired"", ""Inactive"") VALUES ('T', 'Test', false, false) RETURNING ""DivisionID"""))
        Dim family = "/CaseManagement/Family/Show/" & NewFamily(Nothing, divisionID)
        Assert.Contains("You do not have permission to view data for families outside of your division.", Site.Fetch(session, family, Nothing))
        Dim userID = Sql("SELECT ""UserID"" FROM ""tlkpUser"" WHERE ""Logon"" = @p0", logon).ToString()
        ' The division selector takes no password in its address, nor writes one into its page.
        Assert.DoesNotContain("Secr3tPw", Site.GetPage("/Utilities/User/DivisionSelector?userID=" & userID & "&Password=Secr3tPw"))
        ' The list keeps division 1 and adds the new one; after this the same session can open the
        ' family.
        Site.Post("/Utilities/User/UpdateDivisions/" & userID, "AllowedUserDivisions", "1," & divisionID)
        Assert.DoesNotContain("You do not have permission", Site.Fetch(session, family, Nothing))
    End Sub

    <Fact>
    Public Sub ARestrictedRightOnAFamilyTakesEffectForItsUser()
        Dim logon = NewUser(1, Nothing)
        Dim userID = CInt(Sql("SELECT ""UserID"" FROM ""tlkpUser"" WHERE ""Logon"" = @p0", logon))
        Dim familyID = NewFamily(Nothing, 1)
        Dim session = SignIn(logon, "Passw0rd1")
        ' Builds the restricted-right form for the family, varying only CanView; ObjectTypeID 0 is
        ' the type used with family IDs here and on the text screens.
        Dim right = Function(canView As String) {"UserID", userID.ToString(), "ObjectTypeID", "0", "ObjectID", familyID.ToString(), "Notes", "restricted",
                                                 "CanView", canView, "CanAdd", "false", "CanEdit", "false", "CanDelete", "false"}
        Dim refused = "Security rights for this form have not been granted."

        ' Saved and shown (the repository's Find reads "FamilyID = id And UserID", a bitwise And).
        Assert.Contains("<p id=""right"">Family " & familyID & ":", Site.Post("/Utilities/UserRestrictedRights/Create?parentId=" & userID, right("false")))
        Assert.Contains("<td>Family " & familyID & "</td>", Site.GetPage("/Utilities/UserRestrictedRights/RightsListContent?UserID=" & userID))
        ' With CanView false the user is refused the family page.
        Assert.Contains(refused, Site.Fetch(session, "/CaseManagement/Family/Show/" & familyID, Nothing))
        ' Its save, refused, answers with the refusal, and nothing is saved.
        Assert.Contains(refused, Site.Fetch(session, "/CaseManagement/Family/Update/" & familyID, SiteFixture.Form("PrimaryLastName", "Changed")))
        ' PrimaryLastName keeps the "Family" plus ID value NewFamily gave it, so nothing was
        ' written.
        Assert.Equal("Family" & familyID, Sql("SELECT ""PrimaryLastName"" FROM ""tblFamily"" WHERE ""FamilyID"" = @p0", familyID))
        ' Update is addressed by the family ID, under the user as parentId; CanView true lifts the
        ' refusal.
        Site.Post("/Utilities/UserRestrictedRights/Update/" & familyID & "?parentId=" & userID, right("true"))
        Assert.DoesNotContain(refused, Site.Fetch(session, "/CaseManagement/Family/Show/" & familyID, Nothing))
        ' The right is deleted by user, object type and family ID, and then disappears from the
        ' list.
        Site.Post("/Utilities/UserRestrictedRights/RightsDelete", "UserID", userID.ToString(), "ObjectTypeID", "0", "ID", familyID.ToString())
        Assert.DoesNotContain("<td>Family " & familyID & "</td>", Site.GetPage("/Utilities/UserRestrictedRights/RightsListContent?UserID=" & userID))
    End Sub

    ''' <summary>A user's page links the restricted rights only for a user whose group may view them (UserRestrictedRightsObj).</summary>
    <Fact>
    Public Sub TheUserPageOffersRestrictedRightsOnlyToAUserWhoMayViewThem()
        Dim groupID = NewGroupWithAllRights()
        Dim restricted = Sql("SELECT ""ObjectID"" FROM ""tlkpObject"" WHERE ""CARENETObjectName"" = 'UserRestrictedRightsForm'").ToString()
        ' The group holds every right from GrantAll, so one toggle turns View off on the
        ' restricted-rights form and answers "View False".
        Assert.Contains("View False", Site.Post("/Utilities/Security/ToggleProperty", "ObjectID", restricted, "propertyType", "View", "GroupID", groupID.ToString()))
        Dim session = SignIn(NewUser(groupID, Nothing), "Passw0rd1")
        ' The administrator's view of user 1 offers the link; the new user's session, whose group
        ' lost that View right, does not.
        Assert.Contains(">Restricted rights</a>", Site.GetPage("/Utilities/User/Show/1"))
        Assert.DoesNotContain(">Restricted rights</a>", Site.Fetch(session, "/Utilities/User/Show/1", Nothing))
    End Sub

    <Fact>
    Public Sub PasswordResetMailsATemporaryPasswordThatMustBeChanged()
        ' The unique address lets the single reset mail be picked out of the shared mail folder.
        Dim email = TestData.UniqueText() & "@example.org"
        Dim logon = NewUser(1, email)
        ' The site writes each outgoing mail as a file in this folder under its root, and the test
        ' reads them back.
        Dim mailFolder = Path.Combine(Site.Root, ".run", "mail")
        ' An empty error in the JSON answer means the reset was accepted.
        Assert.Contains("""error"":""""", Site.GetPage("/Authentication/ResetPassword?UserName=" & logon))
        ' Single fails the test unless exactly one mail names the address.
        Dim mail = Directory.GetFiles(mailFolder).Select(Function(f) File.ReadAllText(f)).Single(Function(t) t.Contains("To: " & email))
        ' The capture runs to the end of the line, and Trim drops the trailing line-break
        ' characters.
        Dim temporary = Regex.Match(mail, "Your temporary password is: (.+)").Groups(1).Value.Trim()

        ' Signing in goes through ForcePasswordChange (the login page's script), whose answer marks that it must be changed.
        Dim session As New CookieContainer
        ' The login page's script looks for id="forcechange" in the answer to decide that the
        ' password must be changed.
        Assert.Contains("/id=""forcechange""/.test(r.responseText)", Site.Fetch(session, "/Authentication/Login", Nothing))
        ' The temporary password is escaped because it may hold characters that are not allowed in
        ' a query string.
        Assert.Contains("id=""forcechange"">Your password has expired or must be changed", Site.Fetch(session, "/Authentication/ForcePasswordChange?username=" & logon & "&password=" & Uri.EscapeDataString(temporary), Nothing))
        Dim userID = Sql("SELECT ""UserID"" FROM ""tlkpUser"" WHERE ""Logon"" = @p0", logon).ToString()
        ' The temporary password is sent as the current one, and the new password replaces it.
        Assert.Contains("The password was changed successfully!", Site.Fetch(session, "/Authentication/ChangePassword", SiteFixture.Form("UserID", userID, "CurentPassword", temporary, "Password", "Changed0ne")))
        ' Signing in with the new password proves the change took effect.
        SignIn(logon, "Changed0ne")
    End Sub

    <Fact>
    Public Sub ATextIsSentThroughTheGatewayAndItsStatusCallbackUpdatesIt()
        ' 555 followed by seven random digits gives a ten-digit number unlikely to match another
        ' test's phone.
        Dim phone = "555" & New Random().Next(2000000, 9999999).ToString()
        Dim familyID = NewFamily(phone, 1)
        Dim message = "Hello " & TestData.UniqueText()
        ' Each ID is the family ID with the "-02" suffix the criteria page gives the cell phone,
        ' in a comma-ended list; validConfig 1 is the answer the test expects from SendSMS.
        Assert.Contains("""validConfig"":1", Site.Post("/Utilities/SMSUtility/SendSMS", "ObjectTypeID", "0", "IDs", familyID & "-02,", "Message", message))
        Assert.Equal(1L, Sql("SELECT count(*) FROM ""tblSMSSend"" WHERE ""ObjectID"" = @p0 AND ""Message"" = @p1", familyID, message))
        ' The gateway reports the delivery to SendStatus a moment after it answers.
        Dim status As Object = Nothing
        ' Polls at most 40 times, half a second apart, so about twenty seconds; Sql gives Nothing
        ' while no log row exists and DBNull while its status is still unset.
        For i = 1 To 40
            status = Sql("SELECT ""StatusID"" FROM ""tblSMSLog"" WHERE ""PhoneNumber"" = @p0 AND ""UserID"" = 1", phone)
            If status IsNot Nothing AndAlso Not IsDBNull(status) Then Exit For
            Threading.Thread.Sleep(500)
        Next
        ' The test expects status ID 3 once the callback has arrived.
        Assert.Equal(3, CInt(status))
    End Sub

    <Fact>
    Public Sub TheTextScreenOfAFamilyListsItsCellPhoneInAnyLanguage()
        Dim phone = "555" & New Random().Next(2000000, 9999999).ToString()
        Dim familyID = NewFamily(phone, 1)
        ' The family's cell phone appears as an option whose value is the family ID plus "-02",
        ' the form SendSMS takes.
        Assert.Contains("<option value=""" & familyID & "-02"">", Site.GetPage("/Utilities/SMSUtility/Criteria?ObjectTypeID=0&ObjectID=" & familyID))
        ' The page shows a language's texts, and sets and clears the families' worklist in place.
        Dim page = Site.GetPage("/Utilities/SMSUtility")
        ' Fill with a language and ObjectTypeID 0 answers JSON holding the language's texts.
        Assert.Contains("""docs"":{", Site.Fill(page, "LanguageID", "1", "ObjectTypeID", "0"))
        Assert.Contains("<form data-call method=""post"" action=""/Utilities/SMSUtility/SetFamilyList"">", page)
        Assert.Contains("<form data-call method=""post"" action=""/Utilities/SMSUtility/ClearFamilyList"">", page)
        ' Its filter lists a provider's classrooms (Classrooms) and the specialists of a status (Specailist); the worklist is set anew in place (ReinitializeFamilyList).
        Dim providerID = New AttendanceFeeData().ProviderID
        Dim room = Sql("INSERT INTO ""tblClassroom"" (""ProviderID"", ""ClassName"", ""MentalHealthCare"") VALUES (@p0, @p1, false) RETURNING ""ClassroomID""", providerID, "Room " & familyID)
        ' Filling in the provider must list the new classroom by ID and name.
        Assert.Contains("{""id"":" & room.ToString() & ",""name"":""Room " & familyID & """}", Site.Fill(page, "ProviderID", providerID.ToString()))
        Dim specialist = NewSpecialist()
        ' NewSpecialist makes an active specialist, which must be listed for status 1.
        Assert.Contains("{""id"":" & specialist & ",", Site.Fill(page, "SpecialistStatus", "1"))
        ' The worklist, rebuilt for the specialist, answers JSON with an assigned list;
        ' ClearFamilyList then empties it and answers "True".
        Assert.Contains("""assigned"":[", CallForm(Site, page, "SMSUtility/ReinitializeFamilyList", "SpecialistID", specialist.ToString()))
        Assert.Equal("True", Site.Post("/Utilities/SMSUtility/ClearFamilyList"))
    End Sub

    <Fact>
    Public Sub AStopReplyTurnsOffTextsToThatPhone()
        Dim phone = "555" & New Random().Next(2000000, 9999999).ToString()
        Dim familyID = NewFamily(phone, 1)
        ' An inbound-message body: the sender is the phone with a leading 1, and the text and
        ' keyword are STOP, which the callback matches to the family's number.
        Dim reply = "{""results"":[{""from"":""1" & phone & """,""to"":""15550000000"",""integrationType"":""SMS"",""text"":""STOP"",""keyword"":""STOP""," &
                    """receivedAt"":""2026-12-01T10:00:00"",""smsCount"":1,""callbackData"":""reply" & phone & """}]}"
        ' Posted with a new, empty CookieContainer, so the callback is reached without any
        ' sign-in.
        Site.Fetch(New CookieContainer, "/Utilities/SMSReceiveUtility/ReceiveSMS", reply)
        ' The STOP reply turns off the family's ReceiveTextMessages (NewFamily set it true) and
        ' records a response row marked StopSMS.
        Assert.False(CBool(Sql("SELECT ""ReceiveTextMessages"" FROM ""tblFamily"" WHERE ""FamilyID"" = @p0", familyID)))
        Assert.Equal(1L, Sql("SELECT count(*) FROM ""tblSMSResponse"" WHERE ""PhoneNumber"" = @p0 AND ""StopSMS""", phone))
    End Sub

    <Fact>
    Public Sub AStage1SheetIsImportedAndASheetWithARefusedRowIsNot()
        Dim good = "C" & TestData.UniqueText()
        Dim bad = "C" & TestData.UniqueText()
        ' A header row and one data row; the amount posted as 125.50 is stored as 125.5.
        Assert.Contains("File was successfully uploaded.", Upload("/Utilities/Stage1Invoicing/Upload", Sheet({"CaseNumber", "ParticipantLastName", "StartDate", "Amount"}, {good, "Smith", "2026-11-01", "125.50"})))
        Assert.Equal(1L, Sql("SELECT count(*) FROM ""tblStage1Invoicing"" WHERE ""CaseNumber"" = @p0 AND ""Amount"" = 125.5", good))
        ' A sheet with only two columns and an unreadable date is refused, and its case number is
        ' not stored at all.
        Assert.Contains("Error uploading file.", Upload("/Utilities/Stage1Invoicing/Upload", Sheet({"CaseNumber", "StartDate"}, {bad, "not a date"})))
        Assert.Equal(0L, Sql("SELECT count(*) FROM ""tblStage1Invoicing"" WHERE ""CaseNumber"" = @p0", bad))
    End Sub

    <Fact>
    Public Sub SystemOptionsAreUpdatedAndAudited()
        Try
            ' The answer is the updated options page, which must show the message and the new
            ' value.
            Dim page = Site.Post("/Utilities/SystemOption/UpdateOptions", "OptionCategory", "General", "PasswordExpirationDays", "45")
            Assert.Contains("The option was successfully updated!", page)
            Assert.Contains("value=""45""", page)
            ' The case-number mask option is expected to be off.
            Assert.Equal("{""result"":false}", Site.GetPage("/Utilities/SystemOption/GetCaseNumberInputMaskSysOpt"))
            ' The change is audited with the old and new values; the LIKE wildcard stands for
            ' whatever the old value was.
            Assert.True(CLng(Sql("SELECT count(*) FROM ""tblAuditLog"" WHERE ""AuditLogDetail"" LIKE 'PasswordExpirationDays: Old - %, New - 45'")) > 0)
        Finally
            ' Put back to 0 whatever the test's outcome, since every test shares this option.
            Site.Post("/Utilities/SystemOption/UpdateOptions", "OptionCategory", "General", "PasswordExpirationDays", "0")
        End Try
    End Sub

    ''' <summary>The Misc. Format options save as the page shows them, and its attendance entry default 2 is stored as
    ''' txtChildID, which the attendance entry's default cursor then takes.</summary>
    <Fact>
    Public Sub MiscFormatOptionsSaveAsShownAndSetTheAttendanceEntryDefault()
        Dim shown As New List(Of String) From {"OptionCategory", "MiscFormat"}
        ' Every text input on the page is scraped as a name and value pair and added to the post,
        ' so the first update sends back exactly what the page shows.
        For Each field As Match In Regex.Matches(Site.GetPage("/Utilities/SystemOption/OptionData?optionCategory=MiscFormat"), "name=""(\w+)"" type=""text"" value=""([^""]*)""")
            shown.AddRange({field.Groups(1).Value, field.Groups(2).Value})
        Next
        Try
            Assert.Contains("The option was successfully updated!", Site.Post("/Utilities/SystemOption/UpdateOptions", shown.ToArray()))
            ' The value 2 is stored as txtChildID, and DefaultCursorOption reads it back as 2.
            Site.Post("/Utilities/SystemOption/UpdateOptions", "OptionCategory", "MiscFormat", "TimeSheetEntryFormDefaultControl", "2")
            Assert.Equal("txtChildID", Sql("SELECT ""OptionValue"" FROM ""tlkpOption"" WHERE ""OptionName"" = 'TimeSheetEntryFormDefaultControl'"))
            Assert.Equal("{""defaultPos"":2}", Site.GetPage("/ProviderPayment/ProviderPaymentEntry/DefaultCursorOption"))
        Finally
            ' Restores the default position 1 whatever happened.
            Site.Post("/Utilities/SystemOption/UpdateOptions", "OptionCategory", "MiscFormat", "TimeSheetEntryFormDefaultControl", "1")
        End Try
    End Sub

    ''' <summary>The 801A income ceiling (801ASMI) is set on the State Report Format page, and the CDD-801A report's
    ''' header prints it over a child of our own scheduled in February 2026.</summary>
    <Fact>
    Public Sub The801AIncomeCeilingSetOnItsPagePrintsInTheCDD801A()
        ' The script's __T__ placeholder becomes "R" plus seven characters of a unique text,
        ' giving this run's rows their own tag.
        Sql(File.ReadAllText(Path.Combine(Site.Root, "tests", "CARE.Tests", "ReportsAData.sql")).Replace("__T__", "R" & TestData.UniqueText().Substring(0, 7)))
        ' FormFields gives the fields as a flat name, value, name, value array, so the index of
        ' the name plus one is its value's slot.
        Dim shown = AttendanceFeeScreenTests.FormFields(Site.GetPage("/Utilities/SystemOption/OptionData?optionCategory=StateReportFormat"))
        Dim ceiling = Array.IndexOf(shown, "801ASMI") + 1
        ' The option must still hold its default of 85 before the test changes it.
        Assert.Equal("85", shown(ceiling))
        shown(ceiling) = "80"
        Try
            ' The whole form is posted back with only the ceiling changed to 80.
            Assert.Contains("The option was successfully updated!", Site.Post("/Utilities/SystemOption/UpdateOptions", shown))
            ' The report's page is opened in the fixture's session before its DisplayReport is
            ' fetched with the same cookies.
            Site.GetPage("/Reports/CDD801AReport")
            Dim report = Site.FetchBytes(Site.Cookies, "/Reports/CDD801AReport/DisplayReport", "DivisionID=1&ProgramGroupID=0&Month=2&Year=2026&DataSource=1&ExcludePrivateFamilies=false")
            ' The PDF bytes are read as text and searched for the ceiling printed as "Inc > 80%".
            Assert.Contains("(Inc > 80%) Tj", Encoding.UTF8.GetString(report))
        Finally
            ' Put back to 85 whatever happened.
            Site.Post("/Utilities/SystemOption/UpdateOptions", "OptionCategory", "StateReportFormat", "801ASMI", "85")
        End Try
    End Sub

    <Fact>
    Public Sub ACustomPropertyIsAddedToAControl()
        Dim controlName = "Control" & TestData.UniqueText()
        ' A new control under the ChildForm object, with the same unique text as its name, alias
        ' and CARENET name.
        Dim controlID = CInt(Sql("INSERT INTO ""tlkpObjectControl"" (""ObjectID"", ""ControlName"", ""ControlAlias"", ""CARENETControlName"") " &
                                 "SELECT ""ObjectID"", @p0, @p0, @p0 FROM ""tlkpObject"" WHERE ""CARENETObjectName"" = 'ChildForm' RETURNING ""ObjectControlID""", controlName))
        ' Property IDs 1, 4, 5 and 7 take another of the posted values: this one is above them.
        Dim propertyID = CInt(Sql("INSERT INTO ""tlkpProperty"" (""PropertyID"", ""PropertyType"", ""PropertyName"", ""PropertyAlias"") " &
                                  "SELECT greatest(max(""PropertyID""), 10) + 1, 1, @p0, @p0 FROM ""tlkpProperty"" RETURNING ""PropertyID""", "Label" & controlName))
        ' The control that List takes as an Integer is refused empty on the page.
        Assert.Contains("<select id=""objectControlID"" name=""objectControlID"" data-required=""data-required"">", Site.GetPage("/Utilities/CustomProperties"))
        ' The control's ObjectID is passed under the parameter name ObjectControlID, and the
        ' answer must list the new control.
        Assert.Contains(controlName, Site.GetPage("/Utilities/CustomProperties/GetObjectControlsForObject?ObjectControlID=" & Sql("SELECT ""ObjectID"" FROM ""tlkpObjectControl"" WHERE ""ObjectControlID"" = @p0", controlID).ToString()))
        ' Two PropertyValue fields are posted; the list shows "Shown label", the first, as the
        ' value saved for this property ID.
        Site.Post("/Utilities/CustomProperties/Create?ObjectControlID=" & controlID, "PropertyID", propertyID.ToString(), "PropertyValue", "Shown label", "PropertyValue", "True")
        Dim list = Site.GetPage("/Utilities/CustomProperties/ListContent?objectControlID=" & controlID)
        Assert.Contains("Shown label", list)
        ' Each property asks in place whether it is one of the system's own (SystemProperty): this one is not.
        Dim systemProperty = Regex.Match(list, "<form data-call method=""get"" action=""([^""]+/SystemProperty)""><input type=""hidden"" name=""ObjectControlPropertyID"" value=""(\d+)""")
        Assert.Equal("False", Site.GetPage(systemProperty.Groups(1).Value & "?ObjectControlPropertyID=" & systemProperty.Groups(2).Value))
        ' The form's rule for the value names its text box (so an empty one is refused), and the property's page lists all of the control's.
        Dim add = Site.GetPage("/Utilities/CustomProperties/" & controlID & "/Add")
        Assert.Contains("""Field"":""Value""", add)
        Assert.Contains("<input type=""text"" id=""Value"" name=""PropertyValue""", add)
        ' The property's page links to all of the control's properties, which must include the new
        ' one.
        Dim all = Regex.Match(Site.GetPage("/Utilities/CustomProperties/" & controlID & "/Show/" & systemProperty.Groups(2).Value), "<a href=""([^""]+)"">All properties</a>").Groups(1).Value
        Assert.Contains("Shown label", Site.GetPage(all))
    End Sub

    ''' <summary>The blank form chosen again, the control lookup answers no list (500): the page's script empties the control list.</summary>
    <Fact>
    Public Sub TheBlankFormEmptiesTheControlList()
        ' Takes the page's inline script; Singleline lets the lazy match span line breaks and stop
        ' at the first closing tag.
        Dim script = Regex.Match(Site.GetPage("/Utilities/CustomProperties"), "<script type=""text/javascript"">(.*?)</script>", RegexOptions.Singleline).Groups(1).Value
        Dim engine As New Jint.Engine()
        ' Stubs for the script: getElementById gives the form object (empty value) for ObjectID
        ' and the list for anything else, and the request stub answers 500 with an HTML body by
        ' calling onload at once from send.
        engine.Execute("var list = {innerHTML: 'x'}, form = {value: ''}, document = {getElementById: function (id) { return id === 'ObjectID' ? form : list; }};" &
                       "function XMLHttpRequest() { var r = this; r.open = function () { }; r.send = function () { r.status = 500; r.responseText = '<html></html>'; r.onload(); }; }")
        ' The page's script is run first so that it can attach onchange, and only then is the
        ' change fired.
        engine.Execute(script).Execute("form.onchange();")
        ' The list, which started as "x", must be emptied by the failed lookup.
        Assert.Equal("", engine.Execute("list.innerHTML").GetCompletionValue().ToString())
    End Sub

    ''' <summary>Each property's Add form names as its value (the rule's field) the input that Create reads for it: Visible's its True/false list, its text box left empty.</summary>
    <Fact>
    Public Sub EachPropertysAddFormChecksTheInputItsValueComesFrom()
        Dim controlName = "Control" & TestData.UniqueText()
        Dim controlID = Sql("INSERT INTO ""tlkpObjectControl"" (""ObjectID"", ""ControlName"", ""ControlAlias"", ""CARENETControlName"") " &
                            "SELECT ""ObjectID"", @p0, @p0, @p0 FROM ""tlkpObject"" WHERE ""CARENETObjectName"" = 'ChildForm' RETURNING ""ObjectControlID""", controlName).ToString()
        ' The Add page is reached through the link the control's List page gives.
        Dim add = Site.GetPage(Regex.Match(Site.GetPage("/Utilities/CustomProperties/List?objectControlID=" & controlID), "<a href=""([^""]+/Add)"">").Groups(1).Value)
        ' The tempered pattern keeps every match inside one form; it captures the form's action,
        ' the Visible option's value, and the rest of that form after the option.
        Dim visible = Regex.Match(add, "<form method=""post"" action=""([^""]+)"">(?:(?!</form>).)*<option value=""(\d+)"">Visible</option>((?:(?!</form>).)*)</form>", RegexOptions.Singleline)
        Assert.Contains("<input type=""text"" name=""PropertyValue"" value="""" /></label>", visible.Groups(3).Value)
        Assert.Contains("<select id=""Value"" name=""PropertyValue"">", visible.Groups(3).Value)
        ' Nine PropertyValue values are posted in order, and only the second, True (the select's),
        ' is non-empty; "Visible = True" shows Create read the select and not the empty text box.
        Assert.Contains("Visible = True", Site.Post(visible.Groups(1).Value, "PropertyID", visible.Groups(2).Value, "PropertyValue", "", "PropertyValue", "True", "PropertyValue", "",
                                                    "PropertyValue", "", "PropertyValue", "", "PropertyValue", "", "PropertyValue", "", "PropertyValue", "", "PropertyValue", ""))
    End Sub

    ''' <summary>The notice's seeded "print first page only" default (DefaultValue, property 5) is saved from its True/false list.</summary>
    <Fact>
    Public Sub TheFirstPageOnlyDefaultIsSavedFromItsTrueFalseList()
        ' The seeded control's ID; its existing DefaultValue property is edited, not added.
        Dim controlID = Sql("SELECT ""ObjectControlID"" FROM ""tlkpObjectControl"" WHERE ""CARENETControlName"" = 'PrintFirstPageOnly'").ToString()
        Dim edit = Site.GetPage(Regex.Match(Site.GetPage("/Utilities/CustomProperties/List?objectControlID=" & controlID), "<a href=""([^""]+/Edit/\d+)"">Edit</a>").Groups(1).Value)
        Dim action = Regex.Match(edit, "<form method=""post"" action=""([^""]+)"">").Groups(1).Value
        ' The property ID is taken from the option the Edit form already has selected.
        Dim propertyID = Regex.Match(edit, "<option value=""(\d+)"" selected=""selected"">DefaultValue</option>").Groups(1).Value
        ' Posts "False" first and the chosen value second, in the True/false list's place; the
        ' saved value must be the choice.
        Dim Save = Function(choice As String) Site.Post(action, "PropertyID", propertyID, "PropertyValue", "False", "PropertyValue", choice, "PropertyValue", "", "PropertyValue", "",
                                                      "PropertyValue", "", "PropertyValue", "", "PropertyValue", "", "PropertyValue", "", "PropertyValue", "")
        Try
            Assert.Contains("DefaultValue = True", Save("True"))
        Finally
            ' Saves False again whatever happened, which is what the seeded setting is put back to
            ' here.
            Save("False")
        End Try
    End Sub

    <Fact>
    Public Sub FamiliesMoveFromOneSpecialistToAnother()
        Dim familyID = NewFamily(Nothing, 1)
        Dim fromID = NewSpecialist()
        Dim toID = NewSpecialist()
        ' The family starts with the first specialist as its primary one.
        Sql("INSERT INTO ""tlnkFamilySpecialist"" (""FamilyID"", ""SpecialistID"", ""PrimarySpecialist"") VALUES (@p0, @p1, true)", familyID, fromID)
        ' The page's transfer form is called from the page (the action answers a Boolean).
        Dim page = Site.GetPage("/Utilities/SpecialistTransfer")
        Assert.Contains("<form data-call method=""post"" action=""/Utilities/SpecialistTransfer/Transfer"" id=""TransferForm"">", page)
        ' Both specialists, which Transfer reads by .Value, are refused empty.
        Assert.Equal(2, Regex.Matches(page, "<select id=""(From|To)Specialist"" name=""\1Specialist"" data-required=""data-required"">").Count)
        ' The worklist is set for a specialist's families and cleared in place.
        Assert.Contains("<form data-call method=""post"" action=""/Utilities/SpecialistTransfer/SetFamilyList"">", page)
        Assert.Contains("<form data-call method=""post"" action=""/Utilities/SpecialistTransfer/ClearFamilyList"">", page)
        ' The worklist is set for the first specialist's families, with the TermOption and TypeID
        ' used again below.
        Assert.Equal("True", Site.Post("/Utilities/SpecialistTransfer/SetFamilyList", "SpecialistID", fromID.ToString(), "TermOption", "0", "TypeID", "1"))
        ' Rebuilding the worklist with the same values must list the family by ID.
        Assert.Contains("""ID"":" & familyID, Site.GetPage("/Utilities/SpecialistTransfer/ReinitializeFamilyList?SpecialistID=" & fromID & "&TermOption=0&TermDate=&TypeID=1"))
        ' The family's ID is passed in IDs, and the link then names the second specialist.
        Assert.Equal("True", Site.Post("/Utilities/SpecialistTransfer/Transfer", "FromSpecialist", fromID.ToString(), "ToSpecialist", toID.ToString(), "IDs", familyID.ToString(), "TypeID", "1"))
        Assert.Equal(toID, CInt(Sql("SELECT ""SpecialistID"" FROM ""tlnkFamilySpecialist"" WHERE ""FamilyID"" = @p0", familyID)))
    End Sub

    <Fact>
    Public Sub ChildrenMoveFromOneProgramToAnother()
        ' A child of a new family, with every required flag false.
        Dim childID = Sql("INSERT INTO ""tblChild"" (""FamilyID"", ""FirstName"", ""LastName"", ""BirthDate"", ""ConcurrentCare"", ""LOA"", ""FosterChild"", ""GuardianChild"", " &
                          """Exclude9600"", ""CD9608OnFile"", ""EntryDate"", ""ExcludeFromFoodProgram"") VALUES (@p0, 'Kim', 'Moved', '2021-05-01', false, false, false, false, " &
                          "false, false, now(), false) RETURNING ""ChildID""", NewFamily(Nothing, 1))
        ' Each call inserts a new active program with a unique name and returns its ID, so the two
        ' calls give the two ends of the transfer.
        Dim program = Function() Sql("INSERT INTO ""tblProgram"" (""ProgramName"", ""Inactive"", ""RMRDescriptionID"", ""UseProviderRMR"") VALUES (@p0, false, 0, false) " &
                                     "RETURNING ""ProgramID""", "Program " & TestData.UniqueText())
        Dim fromID = program(), toID = program()
        ' The child starts in the first program with no stop date.
        Sql("INSERT INTO ""tlnkChildProgram"" (""ChildID"", ""ProgramID"", ""StartDate"") VALUES (@p0, @p1, '2026-01-01')", childID, fromID)
        ' The pair's form shows the two programs' names as their IDs are typed.
        Assert.Contains("""newProgramName"":""Program ", Site.Fill(Site.GetPage("/Utilities/ProgramTransfer/Add"), "ProgramIDOriginal", fromID.ToString(), "ProgramIDNew", toID.ToString()))
        ' The saved pair's page leads back to the transfer screen, where the Transfer form is.
        Assert.Contains("<a href=""/Utilities/ProgramTransfer"">Back to the list</a>", Site.Post("/Utilities/ProgramTransfer/Create?parentId=0", "ProgramIDOriginal", fromID.ToString(), "ProgramIDNew", toID.ToString()))
        ' The pair's ID, so the pair can be deleted afterwards.
        Dim pairID = Sql("SELECT ""ProgramTransferID"" FROM ""tblProgramTransfer"" WHERE ""ProgramIDOriginal"" = @p0", fromID)
        Try
            Dim page = Site.GetPage("/Utilities/ProgramTransfer")
            Assert.Contains("<td>" & fromID & "</td><td>" & toID & "</td>", page)
            ' The date the transfer takes is refused empty on the page.
            Assert.Contains("data-required=""data-required"" id=""EffectiveDate"" name=""EffectiveDate""", page)
            ' Transfer names no pair, so the pair is deleted in the Finally block, and later
            ' transfers do not act on it.
            Assert.Contains("""result"":true", Site.Post("/Utilities/ProgramTransfer/Transfer", "EffectiveDate", "2026-12-01", "IncludeFuture", "false"))
        Finally
            Site.Post("/Utilities/ProgramTransfer/Delete/" & pairID.ToString() & "?parentId=0")
        End Try
        ' The old program stops on the day before the effective date, and the new one starts on
        ' it.
        Assert.Equal(New Date(2026, 11, 30), CDate(Sql("SELECT ""StopDate"" FROM ""tlnkChildProgram"" WHERE ""ChildID"" = @p0 AND ""ProgramID"" = @p1", childID, fromID)))
        Assert.Equal(New Date(2026, 12, 1), CDate(Sql("SELECT ""StartDate"" FROM ""tlnkChildProgram"" WHERE ""ChildID"" = @p0 AND ""ProgramID"" = @p1", childID, toID)))
    End Sub

    <Fact>
    Public Sub ADivisionsFamilyFeesAreArchived()
        Dim divisionID = CInt(Sql("INSERT INTO ""tlkpDivision"" (""DivisionCode"", ""Division"", ""ReferenceNumberRequired"", ""Inactive"") VALUES ('T', 'Test', false, false) RETURNING ""DivisionID"""))
        Dim familyID = NewFamily(Nothing, divisionID)
        ' An uncancelled ledger row for the family, dated before the archive's cutoff.
        Sql("INSERT INTO ""tblARLedger"" (""BatchID"", ""InvoiceID"", ""InvoiceDate"", ""FamilyID"", ""Total"", ""TransactionTypeID"", ""UserID"", ""Void"") " &
            "VALUES (1, 1, '2020-03-01', @p0, 10, 1, 1, false)", familyID)
        ' Archiving the division up to the cutoff moves the row from tblARLedger into
        ' tarcARLedger, one row out and one in.
        Site.Post("/Utilities/ArchiveUtilities/ArchiveFamilyFee", "DivisionID", divisionID.ToString(), "InvoiceDate", "2020-12-31")
        Assert.Equal(0L, Sql("SELECT count(*) FROM ""tblARLedger"" WHERE ""FamilyID"" = @p0", familyID))
        Assert.Equal(1L, Sql("SELECT count(*) FROM ""tarcARLedger"" WHERE ""FamilyID"" = @p0", familyID))
    End Sub

    <Fact>
    Public Sub ProviderPaymentQueueLocksAreCleared()
        ' A queue row copied from AttendanceFeeData's schedule, its child, and its detail's
        ' program and rate, with LockedUserID 1 already set.
        Dim queueID = Sql("INSERT INTO ""tblProviderPaymentQueue"" (""QueueSubmissionDate"", ""UserID"", ""FamilyID"", ""ChildID"", ""ProgramID"", ""ProviderID"", " &
                          """StartDate"", ""StopDate"", ""PaymentTypeID"", ""RateTypeID"", ""CareTimeID"", ""Rate"", ""Units"", ""Total"", ""InExcessOfMonthlyRMR"", " &
                          """OnHold"", ""PayFamily"", ""Breakfast"", ""Lunch"", ""Snack"", ""Dinner"", ""LockedUserID"") " &
                          "SELECT now(), 1, c.""FamilyID"", c.""ChildID"", d.""ProgramID"", s.""ProviderID"", now(), now(), d.""PaymentTypeID"", d.""RateTypeID"", " &
                          "(SELECT min(""CareTimeID"") FROM ""tlkpCareTime""), 0, 0, 0, false, false, false, false, false, false, false, 1 FROM ""tblSchedule"" s " &
                          "JOIN ""tblScheduleDetail"" d USING (""ScheduleID"") JOIN ""tblChild"" c USING (""ChildID"") WHERE s.""ScheduleID"" = @p0 RETURNING ""QueueID""",
                          New AttendanceFeeData().ScheduleID)
        ' The queue locked as its page locks it; after Clear it is free and offers Lock again.
        PageCalls.CallForm(Site, Site.GetPage("/ProviderPayment/ProviderPaymentQueue"), "AddPPQLock")
        Assert.Contains("Clear locks", Site.GetPage("/Utilities/ClearPPQLocks"))
        Site.Post("/Utilities/ClearPPQLocks/ClearPPQLocks")
        ' ClearPPQLocks empties LockedUserID, and the queue page then offers the lock form again
        ' with no locked message.
        Assert.True(IsDBNull(Sql("SELECT ""LockedUserID"" FROM ""tblProviderPaymentQueue"" WHERE ""QueueID"" = @p0", queueID)))
        Dim queue = Site.GetPage("/ProviderPayment/ProviderPaymentQueue")
        Assert.DoesNotContain("The queue is locked by", queue)
        Assert.Contains("AddPPQLock", queue)
    End Sub

    <Fact>
    Public Sub AComplianceTaskBatchReachesTheDivisionsFamilies()
        Dim divisionID = CInt(Sql("INSERT INTO ""tlkpDivision"" (""DivisionCode"", ""Division"", ""ReferenceNumberRequired"", ""Inactive"") VALUES ('T', 'Test', false, false) RETURNING ""DivisionID"""))
        Dim familyID = NewFamily(Nothing, divisionID)
        ' A family-only compliance task, so the batch applies to families.
        Dim taskID = Sql("INSERT INTO ""tlkpComplianceTask"" (""ComplianceTask"", ""Family"", ""Provider"", ""Schedule"") VALUES ('Recertify', true, false, false) RETURNING ""ComplianceTaskID""").ToString()
        ' Every field of the batch form is fixed except the end of the schedules' range.
        Dim Batch = Function(scheduleDateTo As String) Site.Post("/Utilities/ComplianceBatch/CreateBatch", "DivisionID", divisionID.ToString(), "ComplianceTaskID", taskID,
                        "ComplianceTypeID", "", "SpecialistID", "", "DueDate", "2027-01-31", "TermDenied", "0", "EffectiveDate", "2026-12-01",
                        "ScheduleDateFrom", "", "ScheduleDateTo", scheduleDateTo, "ProviderID", "", "ProviderTypeID", "", "SpecialistAssignedID", "0")
        ' The end of the schedules' range (the field its rule names) reaches the procedure: the family has no schedule up to it.
        Batch("01/01/2000")
        Assert.Equal(0L, Sql("SELECT count(*) FROM ""tblFamilyCompliance"" WHERE ""FamilyID"" = @p0", familyID))
        ' With the range end left empty, the batch answers result true and gives the family one
        ' compliance row holding the task.
        Assert.Contains("""result"":true", Batch(""))
        Assert.Equal(1L, Sql("SELECT count(*) FROM ""tblFamilyCompliance"" c JOIN ""tblFamilyComplianceTask"" t USING (""FamilyComplianceID"") " &
                             "WHERE c.""FamilyID"" = @p0 AND t.""ComplianceTaskID"" = @p1", familyID, CInt(taskID)))
    End Sub

    <Fact>
    Public Sub UpdatesMarkTheProjectionYearsSchedulesAndRerankFamilyFees()
        ' NextID supplies a ScheduleID that no other test has used.
        Dim scheduleID = TestData.NextID("ScheduleID")
        ' The schedule starts on the ProjectionStart option's date with IncludeInProjection false,
        ' so the update has something to mark.
        Sql("INSERT INTO ""tblSchedule"" (""ScheduleID"", ""ChildID"", ""ProviderID"", ""StartDate"", ""PrimaryProvider"", ""IncludeInProjection"", ""IncludeInFamilyFee"", " &
            """PayFamily"", ""Related"", ""SiblingDiscount"", ""PayActual"", ""PayEnrolled"", ""Premium"", ""SpecialNeedsRMRMultiplier"", ""UseCurrentDate"", ""EntryDate"", ""AgeGroupID"") " &
            "VALUES (@p0, 1, 1, (SELECT ""OptionValue""::date FROM ""tlkpOption"" WHERE ""OptionName"" = 'ProjectionStart'), false, false, false, false, false, false, false, false, false, false, false, now(), 1)", scheduleID)
        Site.Post("/Utilities/UpdateUtilities/UpdateIncludeInProjection")
        Assert.True(CBool(Sql("SELECT ""IncludeInProjection"" FROM ""tblSchedule"" WHERE ""ScheduleID"" = @p0", scheduleID)))

        Dim familyID = NewFamily(Nothing, 1)
        ' Two fee bands for a family of 3: income 0 is rank 1 and income 3000 is rank 2.
        Sql("INSERT INTO ""tsysFamilyFee"" (""EffectiveDate"", ""FamilySize"", ""FamilyIncome"", ""Percentile"", ""Rank"") VALUES ('1990-07-01', 3, 0, 0, 1), ('1990-07-01', 3, 3000, 10, 2)")
        Sql("INSERT INTO ""tblFamilyIncomeFeeHistory"" (""FamilyID"", ""IncomeAssessment"", ""EffectiveDate"", ""Size"", ""IncomeTotal"", ""FamilyFeeType"", ""WaiveFee"", " &
            """WaiveFoodProgramEligibility"", ""InitialStateMedian"") VALUES (@p0, 1, '1990-01-01', 3, 3500, 1, false, false, false)", familyID)
        ' The family's income of 3500 reaches the 3000 band, so the history row written at the
        ' update's effective date holds rank 2.
        Site.Post("/Utilities/UpdateUtilities/UpdateFamilyFee", "EffectiveDate", "1990-12-01")
        Assert.Equal(2, CInt(Sql("SELECT ""Rank"" FROM ""tblFamilyIncomeFeeHistory"" WHERE ""FamilyID"" = @p0 AND ""EffectiveDate"" = '1990-12-01'", familyID)))

        ' One statement inserts a new exempt provider type, a new RMR description and a provider
        ' that uses both, with ICReport false.
        Dim providerID = Sql("WITH t AS (INSERT INTO ""tlkpProviderType"" (""ProviderType"", ""ProviderTypeExempt"") VALUES (@p0, true) RETURNING ""ProviderTypeID""), " &
            "r AS (INSERT INTO ""tlkpRMRDescription"" (""RMRDescription"") VALUES (@p0) RETURNING ""RMRDescriptionID"") " &
            "INSERT INTO ""tblProvider"" (""ProviderName"", ""ProviderTypeID"", ""ProviderCategory"", ""HoldPayments"", ""AbsenceCharge"", ""FCCNetwork"", ""Relative"", ""Denied"", " &
            """SpanishSpeaking"", ""Paperless"", ""TrustlineApproval"", ""AgencyOwnedCenter"", ""Purge"", ""ICReport"", ""RMRDescriptionID"", ""LimitPrograms"", ""InitialSave"") " &
            "SELECT @p0, ""ProviderTypeID"", 1, false, false, false, false, false, false, false, false, false, false, false, ""RMRDescriptionID"", 0, true FROM t, r RETURNING ""ProviderID""", "Exempt " & TestData.UniqueText())
        ' The update must set ICReport for the new provider.
        Site.Post("/Utilities/UpdateUtilities/UpdateIndependanceContractor")
        Assert.True(CBool(Sql("SELECT ""ICReport"" FROM ""tblProvider"" WHERE ""ProviderID"" = @p0", providerID)))
    End Sub

    <Fact>
    Public Sub A9600ApplicationInTheQueueIsSigned()
        Dim familyID = NewFamily(Nothing, 1)
        Dim reportID = CInt(Sql("INSERT INTO ""tbl9600Report"" (""FamilyID"", ""EffectiveDate"") VALUES (@p0, '2026-12-01') RETURNING ""9600ReportID""", familyID))
        Assert.Contains("SignatureCriteriaForm/" & reportID, Site.GetPage("/Utilities/Family9600SignatureQueue"))
        Dim sign = Site.GetPage("/Utilities/Family9600SignatureQueue/SignatureCriteriaForm/" & reportID)
        ' Posted without the page's anti-forgery token; the image check below shows nothing was
        ' saved by it.
        Site.Post("/Utilities/Family9600SignatureQueue/SaveSignature", "ReportID", reportID.ToString(), "Signature", "without the page's token")
        ' A family the user may not add to (a data restriction) is refused its signature.
        Dim restricted = NewFamily(Nothing, 1)
        ' The administrator may view this family but not add to it.
        Sql("INSERT INTO ""tlnkFamilySecurity"" (""UserID"", ""FamilyID"", ""CanView"", ""CanAdd"", ""CanEdit"", ""CanDelete"") SELECT ""UserID"", @p0, true, false, false, false FROM ""tlkpUser"" WHERE ""Logon"" = 'admin'", restricted)
        Dim otherID = CInt(Sql("INSERT INTO ""tbl9600Report"" (""FamilyID"", ""EffectiveDate"") VALUES (@p0, '2026-12-01') RETURNING ""9600ReportID""", restricted))
        ' The page's own form is sent with the other report's ID and is refused with "Failure".
        Assert.Contains("Failure", CallForm(Site, sign, "SaveSignature", "ReportID", otherID.ToString(), "Signature", "restricted"))
        ' Without an override, the form's own report ID is used, and the signature is saved.
        Assert.Contains("Success", CallForm(Site, sign, "SaveSignature", "Signature", "signed"))
        ' string_agg over both reports must give exactly "signed", so no other image was saved for
        ' either of them.
        Assert.Equal("signed", Sql("SELECT string_agg(""Image"", ',') FROM ""tbl9600ReportImage"" WHERE ""9600ReportID"" IN (@p0, @p1)", reportID, otherID))
        ' Captures the table cell just before the report's signature link, which shows whether
        ' staff signed it.
        Dim signedByStaff = "<td>(\w*)</td>\s*<td><a href=""[^""]*/SignatureCriteriaForm/" & reportID & """"
        Assert.Equal("True", Regex.Match(Site.GetPage("/Utilities/Family9600SignatureQueue"), signedByStaff).Groups(1).Value)
    End Sub

    <Fact>
    Public Sub The8501QueueListsItsForms()
        Dim familyID = NewFamily(Nothing, 1)
        Dim queueID = Sql("INSERT INTO ""tblFENVARIO8501Queue"" (""FamilyID"", ""EffectiveDate"") VALUES (@p0, '2026-12-01') RETURNING ""8501QueueID""", familyID)
        Assert.Contains("SignatureCriteriaForm/" & queueID.ToString(), Site.GetPage("/Utilities/_8501Queue"))
        ' The signature (an image, as a 9600 report of the same number reads it) is saved under the queue row's ID.
        Dim png = "data:image/png;base64,iVBORw0KGgoAAAANSUhEUgAAAAEAAAABCAAAAAA6fptVAAAACklEQVR4nGNgAAAAAgABSK+kcQAAAABJRU5ErkJggg=="
        Dim saved = "SELECT count(*) FROM ""tbl9600ReportImage"" WHERE ""9600ReportID"" = @p0 AND ""Image"" = @p1"
        ' Counts are taken before and after, so an existing image of the same number does not
        ' spoil the check.
        Dim before = CLng(Sql(saved, queueID, png))
        ' Posted straight to the queue's SaveSignature with the queue row's ID as ReportID.
        Assert.Contains("Success", Site.Post("/Utilities/_8501Queue/SaveSignature", "ReportID", queueID.ToString(), "Signature", png))
        Assert.Equal(before + 1, CLng(Sql(saved, queueID, png)))
        ' Taken out again: a 9600 application of the same number would show it as its own signature.
        Sql("DELETE FROM ""tbl9600ReportImage"" WHERE ""9600ReportID"" = @p0 AND ""Image"" = @p1", queueID, png)
    End Sub

    ''' <summary>The 8501 queue's Add form adds a family's row with its effective date.</summary>
    <Fact>
    Public Sub The8501QueueAddsARowFromItsForm()
        Dim familyID = NewFamily(Nothing, 1)
        ' The Add page's Create form is sent with the family and a month/day/year date.
        PageCalls.CallForm(Site, Site.GetPage("/Utilities/_8501Queue/Add"), "/_8501Queue/Create", "FamilyID", familyID.ToString(), "EffectiveDate", "12/01/2026")
        ' The date is stored as the matching date.
        Assert.Equal(#12/1/2026#, CDate(Sql("SELECT ""EffectiveDate"" FROM ""tblFENVARIO8501Queue"" WHERE ""FamilyID"" = @p0", familyID)))
    End Sub

    <Fact>
    Public Sub TheDocumentationPagesAndGuidesOpen()
        Assert.Contains("UI helper reference", Site.GetPage("/Documentation/Home"))
        ' The guide's first four bytes must be the PDF header "%PDF".
        Assert.Equal("%PDF", Encoding.ASCII.GetString(Site.FetchBytes(Site.Cookies, "/Documentation/Home/InitialCheckoutPDF", Nothing), 0, 4))
    End Sub

    <Fact>
    Public Sub ARecordsUpdateActivityNamesWhoEnteredIt()
        Dim familyID = NewFamily(Nothing, 1)
        ' The family's entry user and time are set directly, so the activity page has known values
        ' to show.
        Sql("UPDATE ""tblFamily"" SET ""EntryUserID"" = 1, ""EntryDate"" = '2026-12-01 09:30' WHERE ""FamilyID"" = @p0", familyID)
        Dim page = Site.GetPage("/CaseManagement/Family/ViewUpdateActivity?lngID=" & familyID)
        ' The page must show user 1's first and last names joined by a space.
        Assert.Contains("<td>" & Sql("SELECT concat_ws(' ', ""FirstName"", ""LastName"") FROM ""tlkpUser"" WHERE ""UserID"" = 1").ToString(), page)
        ' The entry date is shown in month/day/year form without leading zeros.
        Assert.Contains("12/1/2026", page)
    End Sub

    ' ---- helpers ----

    ''' <summary>A group made on the Utilities group screen and given every right on the security screen; its ID.</summary>
    Friend Function NewGroupWithAllRights() As Integer
        ' Made through the Utilities group screen, then given every right; the ID is read back by
        ' the unique name.
        Dim groupName = "group" & TestData.UniqueText()
        Site.Post("/Utilities/Group/NewGroup", "groupName", groupName, "DisplayLicenseExpirationNotice", "false")
        Assert.Equal("True", Site.Post("/Utilities/Security/GrantAll", "groupName", groupName))
        Return CInt(Sql("SELECT ""GroupID"" FROM ""tlkpGroup"" WHERE ""GroupName"" = @p0", groupName))
    End Function

    ''' <summary>A user made on the Utilities user screen, with password Passw0rd1; its logon.</summary>
    Friend Function NewUser(groupID As Integer, email As String) As String
        Dim logon = "user" & TestData.UniqueText()
        ' An Email of Nothing is allowed here; the password never expires and need not be changed,
        ' so SignIn can use it at once.
        Dim page = Site.Post("/Utilities/User/Create", "Logon", logon, "Email", email, "FirstName", "Test", "LastName", logon, "GroupID", groupID.ToString(),
                             "DivisionID", "1", "DivisionAdmin", "false", "PasswordExpirationDays", "0", "ForcePasswordChange", "false", "Inactive", "false",
                             "SMSCaseloadOnly", "false", "Password", "Passw0rd1")
        ' The answer is the new user's page, headed by the logon.
        Assert.Contains("<h2>User " & logon & "</h2>", page)
        ' The seeded division, as the users screen's Divisions gives it (the administrators' group holds the right by which it applies).
        Sql("INSERT INTO ""tlnkUserDivision"" (""UserID"", ""DivisionID"") SELECT ""UserID"", 1 FROM ""tlkpUser"" WHERE ""Logon"" = @p0", logon)
        ' Callers sign in with this logon and the fixed password Passw0rd1.
        Return logon
    End Function

    ''' <summary>A session of the user signed in through the login page.</summary>
    Friend Function SignIn(logon As String, password As String) As CookieContainer
        Dim session As New CookieContainer
        ' The login page is fetched first in the new session, and SignInForm builds the form from
        ' it.
        Dim login = Site.Fetch(session, "/Authentication/Login", Nothing)
        ' The built form names the administrator's logon, which is swapped for this user's.
        Dim body = SiteFixture.SignInForm(login, password).Replace("username=" & SiteFixture.AdminLogon, "username=" & logon)
        ' Reaching the Dashboard is the proof the sign-in worked; the session then carries the
        ' user's cookies.
        Assert.Contains("<h2>Dashboard</h2>", Site.Fetch(session, "/Authentication/Login", body))
        Return session
    End Function

    ''' <summary>A family taking texts at the given cell phone (none when Nothing); its ID.</summary>
    Private Function NewFamily(cellPhone As String, divisionID As Integer) As Integer
        ' NextID supplies a FamilyID no other test has used, and PrimaryLastName becomes "Family"
        ' followed by that ID, which other tests check against.
        Dim familyID = TestData.NextID("FamilyID")
        Sql("INSERT INTO ""tblFamily"" (""FamilyID"", ""WaiveFee"", ""Spanish"", ""SingleParent"", ""Paperless"", ""DivisionID"", ""SSNConsent"", ""Certified"", ""OnAid"", " &
            """NoLongerOnAid"", ""TwoParent"", ""SecondaryAddSMS"", ""PrimaryAddSMS"", ""PrimaryFirstName"", ""PrimaryLastName"", ""PrimaryCellPhone"", ""ReceiveTextMessages"") " &
            "VALUES (@p0, false, false, false, false, @p1, false, false, false, false, false, false, true, 'Test', @p2, @p3, true)",
            familyID, divisionID, "Family" & familyID, If(cellPhone, CObj(DBNull.Value)))
        Return familyID
    End Function

    Private Function NewSpecialist() As Integer
        ' A new active specialist with a unique last name; its new ID is returned.
        Return CInt(Sql("INSERT INTO ""tlkpSpecialist"" (""FirstName"", ""LastName"", ""Active"") VALUES ('Test', @p0, true) RETURNING ""SpecialistID""", TestData.UniqueText()))
    End Function

    ''' <summary>Runs SQL on the database with its values as parameters @p0, @p1 ...; the first value it returns.</summary>
    Private Shared Function Sql(text As String, ParamArray values() As Object) As Object
        ' Runs on the entity connection's underlying store connection, so plain SQL reaches the
        ' same database as the entity context.
        Using db As New CAREEntities
            Dim connection = CType(db.Connection, EntityConnection).StoreConnection
            connection.Open()
            Using command = connection.CreateCommand()
                command.CommandText = text
                ' Values are bound in order as p0, p1 and so on, which the SQL refers to as @p0,
                ' @p1; a value used twice is written twice in the text but bound once.
                For i = 0 To values.Length - 1
                    Dim parameter = command.CreateParameter()
                    parameter.ParameterName = "p" & i
                    parameter.Value = values(i)
                    command.Parameters.Add(parameter)
                Next
                ' ExecuteScalar gives the first column of the first row, Nothing when there is no
                ' row, and DBNull when the value is NULL.
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>An .xlsx of the header row and the data rows.</summary>
    Private Shared Function Sheet(ParamArray rows()() As String) As Byte()
        Using package As New ExcelPackage
            Dim worksheet = package.Workbook.Worksheets.Add("Sheet1")
            For r = 0 To rows.Length - 1
                ' Worksheet cells are numbered from 1, hence the + 1; the first row given is the
                ' header row.
                For c = 0 To rows(r).Length - 1
                    worksheet.Cells(r + 1, c + 1).Value = rows(r)(c)
                Next
            Next
            Return package.GetAsByteArray()
        End Using
    End Function

    ''' <summary>POSTs the file as the form field FileUpload1 in the administrator's session; the page.</summary>
    Private Function Upload(path As String, file As Byte()) As String
        ' A unique boundary, so it cannot occur inside the file's bytes.
        Dim boundary = "----care" & TestData.UniqueText()
        Dim request = CType(WebRequest.Create("http://127.0.0.1:" & SiteFixture.Port & path), HttpWebRequest)
        request.CookieContainer = Site.Cookies
        request.Method = "POST"
        request.ContentType = "multipart/form-data; boundary=" & boundary
        Using body As New MemoryStream
            ' The part header names the field FileUpload1, which the upload actions read; the
            ' blank line ends the headers.
            Dim head = Encoding.ASCII.GetBytes("--" & boundary & vbCrLf & "Content-Disposition: form-data; name=""FileUpload1""; filename=""sheet.xlsx""" & vbCrLf &
                                               "Content-Type: application/octet-stream" & vbCrLf & vbCrLf)
            ' The closing boundary ends with "--", which marks the last part.
            Dim tail = Encoding.ASCII.GetBytes(vbCrLf & "--" & boundary & "--" & vbCrLf)
            ' The whole body is built in memory first, then written to the request stream in a
            ' single pass.
            body.Write(head, 0, head.Length) : body.Write(file, 0, file.Length) : body.Write(tail, 0, tail.Length)
            Using stream = request.GetRequestStream()
                body.WriteTo(stream)
            End Using
        End Using
        ' The response is read as text and returned as the page; an error status from the site
        ' raises an exception from GetResponse.
        Using response = request.GetResponse(), reader As New StreamReader(response.GetResponseStream())
            Return reader.ReadToEnd()
        End Using
    End Function
End Class
