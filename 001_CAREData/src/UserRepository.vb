Imports CAREData.ModelValidation
Imports System.Web.Security

Public Class UserRepository
    Inherits EntityRepository(Of User)

    ''' <summary>
    ''' Runs the user-specific checks in Create and Update; the constructor also assigns it to
    ''' PrimaryValidator.
    ''' </summary>
    Public UserValidations As UserValidator
    ''' <summary>
    ''' Filled lazily by Create from the shared CAREDataRepository.
    ''' </summary>
    Private UserPreferencesRepository As UserPreferencesRepository
    ''' <summary>
    ''' Division IDs to link to the user; callers fill this before Update so UpdateDivisions can
    ''' rewrite the user's tlnkUserDivision rows.
    ''' </summary>
    Public SelectedDivisions As List(Of Integer) = New List(Of Integer)
    ''' <summary>
    ''' When True, UpdateObject leaves the user's division links untouched.
    ''' </summary>
    Public PassWrdChangeFromDashbrd As Boolean = False

    ''' <summary>
    ''' Inverts StrEncode when given the same two keys and the same fSalt flag. It reads the
    ''' characters back in reversed order, then undoes the nine mixing passes in the opposite order.
    ''' Each pass walks its positions in the opposite direction to its encoding twin, so every
    ''' neighbour it reads still holds its encoded value. Returns an empty string for Nothing.
    ''' </summary>
    Public Function StrDecode(ByVal tEncode As String,
                   ByVal lEncryptKey1 As Long,
                   ByVal lEncryptKey2 As Long,
                   ByVal fSalt As Boolean) As String

        Dim tReturn As String
        Dim lOffset As Long
        Dim lPos As Long
        Dim i1 As Long, i2 As Long, i3 As Long, i4 As Long, i5 As Long, i6 As Long, i7 As Long, i8 As Long, i9 As Long
        Dim lWorkChar() As Long

        If Not IsNothing(tEncode) Then
            ' Get offset from string to encode.
            lOffset = Len(tEncode)

            ' Initialise string to return.
            tReturn = Space(lOffset)

            ' Initialises the array.
            ReDim lWorkChar(0 To lOffset)

            ' Initialise ikey.
            i1 = 11 + (lEncryptKey2 Mod 233)
            ' These key derivations must match StrEncode exactly; changing any modulus or offset
            ' here without the same change there stops stored values from decoding. With both keys
            ' 1, as Create uses, i2 = 7 + 1 = 8.
            i2 = 7 + (lEncryptKey1 Mod 239)
            i3 = 5 + (lEncryptKey1 Mod 241)
            i4 = 3 + (lEncryptKey2 Mod 251)
            i5 = 13 + (lEncryptKey2 Mod 230)
            i6 = 5 + (lEncryptKey1 Mod 237)
            i7 = 1 + (lEncryptKey1 Mod 245)
            i8 = 9 + (lEncryptKey2 Mod 235)
            ' With equal keys the Xor is 0, Not 0 is -1, and VB's Mod keeps the sign, so i9 is -1;
            ' only the low 8 bits of i9 times a character code survive the And 255 below.
            i9 = (Not (lEncryptKey1 Xor lEncryptKey2)) Mod 234

            ' Get each ASCII value of the string and put it in temp.
            lPos = 1
            For lOffset1 As Long = lOffset To 1 Step -1
                ' Fills the array back to front because StrEncode writes its result reversed;
                ' index 0 is never used.
                lWorkChar(lOffset1) = Asc(Mid$(tEncode, lPos, 1))
                lPos = lPos + 1
            Next lOffset1

            ' De-compress.
            For lOffset1 As Long = lOffset To 2 Step -1
                ' Undoes the last encoding pass first. In VB, And binds tighter than Xor, so only
                ' the key product is masked to 8 bits; Xor of values below 256 stays below 256.
                lWorkChar(lOffset1) = lWorkChar(lOffset1) Xor i9 * lWorkChar(lOffset1 - 1) And 255
            Next lOffset1

            ' Each following loop undoes one earlier encoding pass with the same bounds as its
            ' twin, so strings shorter than a pass's neighbour distance skip that pass in both
            ' directions.
            For lOffset1 As Long = 1 To lOffset - 4
                lWorkChar(lOffset1) = lWorkChar(lOffset1) Xor lWorkChar(lOffset1 + 4) Xor i8 * lWorkChar(lOffset1 + 1) And 255
            Next lOffset1

            For lOffset1 As Long = lOffset To 5 Step -1
                lWorkChar(lOffset1) = lWorkChar(lOffset1) Xor lWorkChar(lOffset1 - 4) Xor i7 * lWorkChar(lOffset1 - 1) And 255
            Next lOffset1

            For lOffset1 As Long = 1 To lOffset - 3
                lWorkChar(lOffset1) = lWorkChar(lOffset1) Xor lWorkChar(lOffset1 + 3) Xor i6 * lWorkChar(lOffset1 + 1) And 255
            Next lOffset1

            For lOffset1 As Long = lOffset To 4 Step -1
                lWorkChar(lOffset1) = lWorkChar(lOffset1) Xor lWorkChar(lOffset1 - 3) Xor i5 * lWorkChar(lOffset1 - 1) And 255
            Next lOffset1

            For lOffset1 As Long = 1 To lOffset - 2
                lWorkChar(lOffset1) = lWorkChar(lOffset1) Xor lWorkChar(lOffset1 + 2) Xor i4 * lWorkChar(lOffset1 + 1) And 255
            Next lOffset1

            For lOffset1 As Long = lOffset To 3 Step -1
                lWorkChar(lOffset1) = lWorkChar(lOffset1) Xor lWorkChar(lOffset1 - 2) Xor i3 * lWorkChar(lOffset1 - 1) And 255
            Next lOffset1

            For lOffset1 As Long = 1 To lOffset - 1
                lWorkChar(lOffset1) = lWorkChar(lOffset1) Xor lWorkChar(lOffset1 + 1) Xor i2 * lWorkChar(lOffset1 + 1) And 255
            Next lOffset1

            For lOffset1 As Long = lOffset To 2 Step -1
                ' Undoes the first encoding pass last, which leaves the original character codes.
                lWorkChar(lOffset1) = lWorkChar(lOffset1) Xor lWorkChar(lOffset1 - 1) Xor i1 * lWorkChar(lOffset1 - 1) And 255
            Next lOffset1

            ' Put decrypted data into the return string.
            For lOffset1 As Long = 1 To lOffset
                ' Put bytes into string not numbers
                Mid$(tReturn, lOffset1, 1) = Chr(lWorkChar(lOffset1))
            Next lOffset1

            ' Start removing the first 2 and last 2 chars.
            If fSalt Then
                ' With fSalt the decoded text must be at least four characters long. This drops
                ' the two leading and two trailing salt characters; for example, a decoded length
                ' of 10 keeps the 6 characters starting at position 3.
                StrDecode = Mid$(tReturn, 3, Len(tReturn) - 4)
            Else
                StrDecode = tReturn
            End If
        Else
            StrDecode = ""
        End If

        Return StrDecode

    End Function

    ''' <summary>
    ''' Scrambles text with two keys. It optionally wraps the text in four random characters and
    ''' converts it to character codes. It then runs nine passes, each Xoring a code with a
    ''' neighbour and with the low byte of a key times a neighbour, and emits the codes in reverse
    ''' order. Because of the salt, one input gives different outputs on each call, yet StrDecode
    ''' with the same keys and flag restores it.
    ''' </summary>
    Public Function StrEncode(ByVal tEncode As String,
                  ByVal lEncryptKey1 As Long,
                  ByVal lEncryptKey2 As Long,
                  ByVal fSalt As Boolean) As String

        Dim lTempKey As Long
        Dim tReturn As String
        Dim lOffset As Long
        Dim lPos As Long
        Dim i1 As Long, i2 As Long, i3 As Long, i4 As Long, i5 As Long, i6 As Long, i7 As Long, i8 As Long, i9 As Long
        Dim tSalt(0 To 4) As Char
        Dim lWorkChar() As Long

        ' Ensure minimum string size.
        If Len(tEncode) < 2 And Not fSalt Then
            ' Unsalted input needs at least two characters. Salted input gains four characters
            ' below, two in front and two behind, so it passes this check at any length; each salt
            ' character comes from Rnd, reduced to 8 bits.
            Err.Raise(14, "StrEncode procedure", "Out of string space" + vbCrLf + "String given to StrEncode function is less than 2 chars in length.")
        End If

        ' Do we add some randomeness?
        If fSalt Then
            ' Adding salt to the raining
            For lOffset1 As Long = 1 To 4
                ' Compress.
                lTempKey = 100 * (1 + Asc(Mid$(tSalt, lOffset1, 1))) * Rnd() * 2
                ' Get encrypted code as random char and put back in array
                Mid$(tSalt, lOffset1, 1) = Chr(lTempKey And 255)
            Next lOffset1

            ' Add salt to start and end of the string which will be encrypted.
            tEncode = Mid$(tSalt, 1, 2) & tEncode & Mid$(tSalt, 3, 2)
        End If

        ' Get offset from string to encode.
        lOffset = Len(tEncode)

        ' Initialise string to return.
        tReturn = Space(lOffset)

        ' Initialises the array.
        ReDim lWorkChar(0 To lOffset)

        ' Initialise ikeys.
        i1 = 11 + (lEncryptKey2 Mod 233)
        ' These nine values must stay identical to the ones in StrDecode.
        i2 = 7 + (lEncryptKey1 Mod 239)
        i3 = 5 + (lEncryptKey1 Mod 241)
        i4 = 3 + (lEncryptKey2 Mod 251)
        i5 = 13 + (lEncryptKey2 Mod 230)
        i6 = 5 + (lEncryptKey1 Mod 237)
        i7 = 1 + (lEncryptKey1 Mod 245)
        i8 = 9 + (lEncryptKey2 Mod 235)
        i9 = (Not (lEncryptKey1 Xor lEncryptKey2)) Mod 234

        ' Get each ASCII value of the string.
        For lOffset1 As Long = 1 To lOffset Step 1
            ' Codes are stored from index 1 so the neighbour arithmetic below can use 1-based
            ' positions matching Mid$.
            lWorkChar(lOffset1) = Asc(Mid$(tEncode, lOffset1, 1))
        Next lOffset1

        ' Compress.
        For lOffset1 As Long = 2 To lOffset Step 1
            ' Pass 1 runs forward, so each position mixes in its already scrambled left neighbour,
            ' spreading a change in one character to every later one.
            lWorkChar(lOffset1) = lWorkChar(lOffset1) Xor lWorkChar(lOffset1 - 1) Xor i1 * lWorkChar(lOffset1 - 1) And 255
        Next lOffset1

        For lOffset1 As Long = lOffset - 1 To 1 Step -1
            ' Pass 2 runs backward over right neighbours. The passes then alternate direction with
            ' Xor neighbour distances of 2, 3 and 4, while the key product always uses the
            ' adjacent character.
            lWorkChar(lOffset1) = lWorkChar(lOffset1) Xor lWorkChar(lOffset1 + 1) Xor i2 * lWorkChar(lOffset1 + 1) And 255
        Next lOffset1

        For lOffset1 As Long = 3 To lOffset Step 1
            lWorkChar(lOffset1) = lWorkChar(lOffset1) Xor lWorkChar(lOffset1 - 2) Xor i3 * lWorkChar(lOffset1 - 1) And 255
        Next lOffset1

        For lOffset1 As Long = lOffset - 2 To 1 Step -1
            lWorkChar(lOffset1) = lWorkChar(lOffset1) Xor lWorkChar(lOffset1 + 2) Xor i4 * lWorkChar(lOffset1 + 1) And 255
        Next lOffset1

        For lOffset1 As Long = 4 To lOffset Step 1
            lWorkChar(lOffset1) = lWorkChar(lOffset1) Xor lWorkChar(lOffset1 - 3) Xor i5 * lWorkChar(lOffset1 - 1) And 255
        Next lOffset1

        For lOffset1 As Long = lOffset - 3 To 1 Step -1
            lWorkChar(lOffset1) = lWorkChar(lOffset1) Xor lWorkChar(lOffset1 + 3) Xor i6 * lWorkChar(lOffset1 + 1) And 255
        Next lOffset1

        For lOffset1 As Long = 5 To lOffset Step 1
            lWorkChar(lOffset1) = lWorkChar(lOffset1) Xor lWorkChar(lOffset1 - 4) Xor i7 * lWorkChar(lOffset1 - 1) And 255
        Next lOffset1

        For lOffset1 As Long = lOffset - 4 To 1 Step -1
            lWorkChar(lOffset1) = lWorkChar(lOffset1) Xor lWorkChar(lOffset1 + 4) Xor i8 * lWorkChar(lOffset1 + 1) And 255
        Next lOffset1

        For lOffset1 As Long = 2 To lOffset Step 1
            ' The final pass mixes in only the masked key product of the left neighbour, with no
            ' plain neighbour Xor; StrDecode undoes it first.
            lWorkChar(lOffset1) = lWorkChar(lOffset1) Xor i9 * lWorkChar(lOffset1 - 1) And 255
        Next lOffset1

        ' Put encrypted data into the return string.
        lPos = 1
        ' Writes the codes in reverse order, so the last scrambled character becomes the first of
        ' the result.
        For lOffset1 As Long = lOffset To 1 Step -1
            ' Put bytes into string not numbers
            Mid$(tReturn, lPos, 1) = Chr(lWorkChar(lOffset1))
            lPos = lPos + 1
        Next lOffset1

        ' Put encrypted data into the return string.
        StrEncode = tReturn

        'main encoded string
        tSalt = Mid$(tReturn, Len(tReturn) \ 2, 4)

        ' The result has the same length as the (possibly salted) input, one character per code.
        Return StrEncode

    End Function

    ''' <summary>
    ''' Builds the repository for the SecurityUserForm object: it looks up the caller's rights for
    ''' that form and creates the validators that Create, Update, Delete and GetUsersByRole consult.
    ''' </summary>
    Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        ' Create new EntityDataRepository
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ' Initialize the properties
        ObjectName = "SecurityUserForm"
        CannotAddMessage = "You do not have permission to add new users security rights."
        CannotDeleteMessage = "You do not have permission to delete users security rights."
        CannotEditMessage = "You do not have permision to edit users security rights."
        CannotViewMessage = "You do not have permission to view users security rights."

        ' Find the users rights for the current form
        Rights = SecurityRepository.FindObjectRights(ObjectName)

        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")
        UserValidations = New UserValidator(Me)
        ' The user validator is called directly by Create and Update after the custom-properties
        ' check, not through the Validators list below.
        PrimaryValidator = UserValidations

        ' Add the validators in the order that you want them to be processed
        ' such as System level validations first etc.
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)

    End Sub

    ''' <summary>
    ''' Overrides the base Create method to control validation and security
    ''' </summary>
    ''' <param name="record"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function Create(ByVal record As User) As User
        Dim sqlStmt As String = String.Empty

        ' Only Create uses the preferences repository, so it is fetched here on first use.
        If UserPreferencesRepository Is Nothing Then
            UserPreferencesRepository = CAREDataRepository.UserPreferencesRepository
        End If

        ' Check Security
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            ' Do Custom Properties validation
            If CustomPropertiesValidations.Validate(record) Then
                ' First do the validation
                If PrimaryValidator.Validate(record) Then
                    ' Attempt to add the user
                    Try
                        ' The membership account is created first and receives record.Password as
                        ' entered. The password is encoded only afterwards, so the Users row holds
                        ' the salted StrEncode form made with keys 1 and 1.
                        AddMembershipUser(record)
                        ' Encode the Password
                        record.Password = StrEncode(record.Password, 1, 1, True)

                        Entities.AddToUsers(record)
                        ' record.ID is read after this save when the preference rows are written.
                        Entities.SaveChanges()

                        Dim boolshowCaseLoadSys As Boolean

                        boolshowCaseLoadSys = UserPreferencesRepository.ShowCaseLoadSysOpt

                        Dim KeyNames As New List(Of String)({"Dashboard_Family_Search_Options", "Dashboard_Child_Search_Options", "Dashboard_Provider_Search_Options"})

                        ' When the ShowCaseLoadSysOpt preference is on, the new user's three
                        ' dashboard search screens start with LimitToUser set to False, and the
                        ' preferences are saved after each key.
                        If boolshowCaseLoadSys = True Then
                            For Each KeyName As String In KeyNames
                                UserPreferencesRepository.SetPreferenceForUser("LimitToUser", False, record.ID, KeyName)
                                UserPreferencesRepository.SavePreferences()
                            Next
                        End If

                        ' Return the added record
                        Return record
                    Catch ex As Exception
                        ' Any failure in membership creation, saving or preference setup surfaces
                        ' as ModelValidationException carrying the inner message.
                        Throw New ModelValidationException("There was a problem trying to add the user:" & ex.Message)
                    End Try
                Else
                    Throw New ModelValidationException("There was a problem trying to add the user.  Please review the errors below:")
                End If
            Else
                Throw New ModelValidationException(CustomPropertiesValidations.ErrorSummary)
            End If
        Else
            ' No Rights.  Simply throw an unauthorized exception
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function


    ''' <summary>
    ''' Requires delete rights; returns True when the save affected at least one row.
    ''' </summary>
    Public Overrides Function Delete(user As User) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            Entities.DeleteObject(user)

            Return (Entities.SaveChanges <> 0)
        Else
            ' No Rights.  Simply throw an unauthorized exception
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Find(ByVal id As Integer) As User
        ' Returns Nothing when no user has this ID.
        Return Entities.Users.FirstOrDefault(Function(l) l.ID = id)
    End Function

    'Search Users Based on Name
    Public Function Search(Name As String, UserName As String) As List(Of User)

        Dim listOfUesr As List(Of User) = New List(Of User)
        ' Uses the Search_User store function; a non-empty result is sorted by the name of each
        ' user's group.
        listOfUesr = Entities.Search_User(Name, UserName).ToList
        If listOfUesr.Count > 0 Then
            Return listOfUesr.OrderBy(Function(e) e.Group.Name).ToList
        Else
            Return listOfUesr
        End If
    End Function

    ''' <summary>
    ''' Helper method to update the user.
    ''' </summary>
    ''' <param name="user"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function UpdateObject(user As User) As User
        ' Reads the logon stored in the database for this ID, so the membership account can be
        ' found even when the logon is being changed.
        Dim logon = (From u In Entities.Users Where u.ID = user.ID Select userLogon = u.Logon).FirstOrDefault

        Dim mu = System.Web.Security.Membership.GetUser(logon)


        If Not mu.IsLockedOut Then
            ' The password is pushed to membership only for an unlocked account, and only when a
            ' new value was supplied that differs from the current one and is not the literal
            ' "........."; the property is then cleared.
            If mu.GetPassword <> user.Password And user.Password IsNot Nothing And user.Password <> "........." Then
                'Update password in aspnet_Membership table if password was changed
                mu.ChangePassword(mu.GetPassword, user.Password)
                user.Password = Nothing 'Removed for security reason
            End If
        End If


        ' A changed logon is applied by renaming the aspnet user row directly, setting both
        ' UserName and its lowercased copy.
        If mu.Username <> user.Logon Then
            'Check if login is changed
            'Update Login in aspnet_Users table if it changed
            Dim aspUser = Entities.aspnetUsers.FirstOrDefault(Function(u) u.UserName = mu.Username)
            aspUser.UserName = user.Logon
            aspUser.LoweredUserName = user.Logon.ToLower()
        End If

        ' One save commits the renamed membership row together with any other pending changes in
        ' the context.
        SaveChanges()


        ' Password changes made from the dashboard set this flag so division links stay as they
        ' are; otherwise they are rebuilt from SelectedDivisions.
        If Not PassWrdChangeFromDashbrd Then
            UpdateDivisions(user.ID)
        End If

        Return user
    End Function

    ''' <summary>
    ''' Updates the divisions selected for user.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub UpdateDivisions(UserID As Integer)

        Try

            ' Replaces every division link of the user with the IDs in SelectedDivisions.
            Dim userRecord As User = Find(UserID)

            ' Update the Allowed Divisions
            Entities.ExecuteStoreCommand("DELETE FROM tlnkUserDivision WHERE UserID = {0}", userRecord.ID)

            ' The DELETE above runs immediately as SQL, outside SaveChanges, so an empty
            ' SelectedDivisions leaves the user with no divisions.
            If SelectedDivisions.Count > 0 Then
                For Each divisionID As Integer In SelectedDivisions
                    Entities.UserDivisions.AddObject(New UserDivision With {.UserID = userRecord.ID, .DivisionID = divisionID})
                Next
                SaveChanges()
            End If

        Catch ex As Exception
            ' Rethrowing keeps the original exception and its stack.
            Throw
        End Try


    End Sub

    Public Overrides Function Update(user As User) As User
        ' Follows the same order of checks as Create: edit rights, then custom properties, then
        ' the user validator; only after all three pass are changes written.
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            If CustomPropertiesValidations.Validate(user) Then
                If PrimaryValidator.Validate(user) Then
                    Return UpdateObject(user)
                Else
                    Throw New ModelValidationException("There was a problem trying to update the user information.  Please review the errors below:")
                End If
            Else
                Throw New ModelValidationException(CustomPropertiesValidations.ErrorSummary)
            End If
        Else
            ' No Rights.  Simply throw an unauthorized exception
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If


    End Function

    Public Sub DeleteLock(ByVal Item As String)
        ' Passes the item straight to the UserSecurity_DeleteLock store function.
        Entities.UserSecurity_DeleteLock(Item)
    End Sub

    Public Function LockedProcesses(ByVal ID As Integer) As List(Of UserSecurity_LockedProcessesItem)
        ' Materialises the rows of the UserSecurity_LockedProcesses store function for the given
        ' ID.
        Return Entities.UserSecurity_LockedProcesses(ID).ToList
    End Function

    Public Function RequireStrongPswdOption() As Boolean
        Dim dtbs As New DatabaseUtilities(Entities.Connection)

        ' The stored option value is converted to the return type on the way out.
        Return dtbs.GetSystemOption("EnableStrongPasswords")
    End Function

    Public Function PasswordExpirationDaysOption() As Integer
        Dim dtbs As New DatabaseUtilities(Entities.Connection)

        Return dtbs.GetSystemOption("PasswordExpirationDays")
    End Function

    ''' <summary>
    ''' Counts how many character classes occur in the password, from 0 to 4: lowercase a–z,
    ''' uppercase A–Z, digits, and anything else. Each class sets one bit of Strength and the set
    ''' bits are then counted, so repeats add nothing. For example, "abC1" sets bits 1, 2 and 4 and
    ''' returns 3, and an empty string returns 0.
    ''' </summary>
    Function PasswordStrength(strPassword As String) As Integer
        Dim Length As Byte
        Dim x As Integer = 1
        Dim Strength As Integer
        Dim ch As Byte

        ' Mid$ returns an empty string once x passes the end, which stops the loop.
        While Mid$(strPassword, x, 1) <> ""
            ch = Asc(Mid$(strPassword, x, 1))
            If ch >= 97 And ch <= 122 Then
                Strength = Strength Or 1
            ElseIf ch >= 65 And ch <= 90 Then
                Strength = Strength Or 2
            ElseIf ch >= 48 And ch <= 57 Then
                Strength = Strength Or 4
            Else
                Strength = Strength Or 8
            End If
            x = x + 1
        End While

        If (Strength And 1) <> 0 Then Length = Length + 1
        If (Strength And 2) <> 0 Then Length = Length + 1
        If (Strength And 4) <> 0 Then Length = Length + 1
        If (Strength And 8) <> 0 Then Length = Length + 1

        PasswordStrength = Length

    End Function


    ''' <summary>
    ''' Locks or unlocks a membership account by editing its aspnet membership row directly. Locking
    ''' sets the failed attempt count to 5, and unlocking resets it to 0.
    ''' </summary>
    Public Sub UpdateLockedStatus(Logon As String, LockedStatus As Boolean)
        Dim aspUser = Entities.aspnetUsers.FirstOrDefault(Function(e) e.UserName = Logon)

        If Not IsNothing(aspUser) Then
            Dim aspMembership = Entities.aspnetMemberships.FirstOrDefault(Function(e) e.ID = aspUser.ID)
            If Not IsNothing(aspMembership) Then
                aspMembership.IsLockedOut = LockedStatus
                aspMembership.FailedPasswordAttemptCount = If(LockedStatus, 5, 0)
            End If
        End If

        ' The save runs even when no matching user or membership row was found.
        SaveChanges()
    End Sub

    ''' <summary>
    ''' Replaces a user's divisions with AllowedUserDivisions using tracked entities. The deletions
    ''' are saved first, then the new links are added and saved in a second call, so a failure
    ''' between the two leaves the user with no divisions.
    ''' </summary>
    Public Sub UserDivisions(ByVal userID As Integer, ByVal AllowedUserDivisions As List(Of Integer))
        ' Load all of the user's divisions and Delete them
        For Each division In GetUserDivisions(userID)
            CAREDataRepository.Entities.DeleteObject(division)
        Next
        CAREDataRepository.Entities.SaveChanges()

        For Each DivisionId In AllowedUserDivisions
            CAREDataRepository.Entities.UserDivisions.AddObject(New UserDivision With {.UserID = userID, .DivisionID = DivisionId})
        Next
        CAREDataRepository.Entities.SaveChanges()

    End Sub

    ''' <summary>
    ''' Makes sure the Default role exists, creates the membership account from the logon and
    ''' password, and adds it to that role. Returns the fixed string "Valid" on success. On failure
    ''' the error is rethrown as a plain Exception with the same message, which Create then wraps
    ''' again.
    ''' </summary>
    Public Function AddMembershipUser(ByVal record As User) As String
        Try
            Dim strResult As String = "Valid"

            If Not Roles.RoleExists("Default") Then Roles.CreateRole("Default")
            Roles.AddUserToRole(Membership.CreateUser(record.Logon, record.Password).UserName(), "Default")

            Return strResult

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Returns 0 when no user has the given logon.
    ''' </summary>
    Public Function GetUserID(logon As String) As Integer
        Dim user = Entities.Users.FirstOrDefault(Function(l) l.Logon = logon)

        If IsNothing(user) Then Return 0

        Return user.ID
    End Function

    Public Function GetUsersByRole(groupName As String, showInactiveUsers As Boolean) As List(Of UserByRole)
        ' Requires view rights. Active users of the group always come back; inactive ones are
        ' added through a Union, and the combined set is re-sorted by last name.
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Dim UserResult As IQueryable(Of User)
            UserResult = (From e In Entities.Users
                          Where e.Group.Name = groupName AndAlso e.Inactive = False
                          Select e
                          Order By e.LastName).AsQueryable

            If showInactiveUsers Then
                Dim UserInactiveResult As IQueryable(Of User)
                UserInactiveResult = (From e In Entities.Users
                              Where e.Group.Name = groupName AndAlso e.Inactive = True
                              Select e
                              Order By e.LastName).AsQueryable
                UserResult = UserResult.Union(UserInactiveResult).OrderBy(Function(r) r.LastName)
            End If

            ' Name_SurnameFirst is built as "LastName, FirstName", or "[ No Last Name ]" when
            ' LastName is Nothing.
            Dim result = (From u In UserResult
                          Select New UserByRole With {
                              .ID = u.ID,
                              .Logon = u.Logon,
                              .FirstName = u.FirstName,
                              .LastName = u.LastName,
                              .Name_SurnameFirst = If(u.LastName <> Nothing, String.Concat(u.LastName, ", ", u.FirstName), "[ No Last Name ]"),
                              .Inactive = u.Inactive
                          }).ToList

            For Each x In result
                ' Inactive entries get " (inactive)" appended in memory after the query, giving
                ' for example "LastName, FirstName (inactive)".
                If x.Inactive Then
                    x.Name_SurnameFirst = x.Name_SurnameFirst & " (inactive)"
                End If
            Next

            Return result
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Returns a deferred query, so database errors surface when the caller enumerates it, not
    ''' inside this Try.
    ''' </summary>
    Public Function GetUserDivisions(userID As Integer) As IQueryable(Of UserDivision)
        Try
            Dim divisions = Entities.UserDivisions.Where(Function(e) e.UserID = userID)

            Return divisions
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Flat row returned by GetUsersByRole, carrying a ready-made display name.
    ''' </summary>
    Public Class UserByRole
        Public Property ID() As Integer
        Public Property Logon() As String
        Public Property FirstName() As String
        Public Property LastName() As String
        Public Property Name_SurnameFirst() As String
        Public Property Inactive() As Boolean
    End Class

End Class
