''' <summary>
''' Provides data access for child records and their dependent rows, with layered permission checks
''' in front of the main operations. The dependent rows are special needs, schools, absences, LOAs,
''' immunizations, fixed payments, no-care reasons and schedules. The constructor takes the
''' "ChildForm" rights, narrows them to the division and family of the child passed in, and
''' registers security and content validators in Validators. Create, Update, Delete, Find and the
''' CD9608 and emergency-contact updates check form rights, then division, then family restriction,
''' then content validators, and throw ModelValidationException with its own message at the first
''' failure. The sub-record helpers call SaveChanges with no rights checks and reload the saved row
''' through the matching single-row lookup.
''' </summary>
Public Class ChildRepository
    Inherits SecureRecordRepository(Of Child)

    'Security Variables
    Public CD9608SecurityValidations As ModelValidation.SecurityValidator
    ''' <summary>
    ''' Read by UpdateEmergencyContactInfo for its edit-rights check. The constructor also adds it
    ''' to Validators.
    ''' </summary>
    Public EmergencyContactInfoSecurityValidations As ModelValidation.SecurityValidator
    ''' <summary>
    ''' Built from the ScheduleForm rights and added to Validators with the other security
    ''' validators.
    ''' </summary>
    Public ScheduleSecurityValidations As ModelValidation.SecurityValidator

    'Validation Variables
    Public GeneralValidations As GeneralValidator
    ''' <summary>
    ''' Content validator that only UpdateCD9608 reads, and only after the custom properties check
    ''' has passed.
    ''' </summary>
    Public CD9608Validations As CD9608Validator
    ''' <summary>
    ''' Created with this repository and added to Validators in the constructor.
    ''' </summary>
    Public EmergencyContactInfoValidations As EmergencyContactInfoValidator

    'Sub-forms Repositories
    Public ChildRaceRepository As ChildRaceRepository
    ''' <summary>
    ''' ChildSpecialNeedRepository and ChildSchoolRepository stay Nothing until Notifications
    ''' creates them on first use. ChildRaceRepository is set in the constructor, and Notifications
    ''' needs it to be there.
    ''' </summary>
    Public ChildSpecialNeedRepository As ChildSpecialNeedRepository
    Public ChildSchoolRepository As ChildSchoolRepository
    Public FixedPaymentRepository As FixedPaymentRepository


    ''' <summary>
    ''' Number of entries that _8501QueueRepository.ListByChild returned for the constructor's
    ''' child. It stays 0 when no positive child ID was given, so any non-zero value means at least
    ''' one entry exists for that child.
    ''' </summary>
    Public FamilyLocked As Integer = 0
    Private _OriginalFamilyID As Integer
    ''' <summary>
    ''' Holds the family the child belonged to before editing and must be set by the caller before
    ''' Update. When it is greater than zero and differs from child.FamilyID, Update also checks
    ''' division and restriction rights against this original family. Left at 0, that extra check is
    ''' skipped.
    ''' </summary>
    Public Property OriginalFamilyID As Integer
        Get
            Return _OriginalFamilyID
        End Get
        Set(value As Integer)
            _OriginalFamilyID = value
        End Set
    End Property

    ''' <summary>
    ''' childID defaults to 0, meaning no specific record. A positive ID loads that child's division
    ''' and family so the form rights can be narrowed for that one record, and it also triggers the
    ''' queue count stored in FamilyLocked.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String, Optional ByVal childID As Integer = 0)

        MyBase.New(EntityData, Username)

        'Declares the Data Access Layer and Supporting Repositories
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        'Initialize Sub-forms repositories
        ChildRaceRepository = CAREDataRepository.ChildRaceRepository(0)


        'Set Form Name and Permission Denied Messages
        ObjectName = "ChildForm"
        ' Each message is passed to the matching HasAddRights, HasDeleteRights, HasEditRights or
        ' HasViewRights call in the methods below.
        CannotAddMessage = "You do not have permission to add a new child record."
        CannotDeleteMessage = "You do not have permission to delete child records."
        CannotEditMessage = "You do not have permission to edit child records."
        CannotViewMessage = "You do not have permission to view child records."

        ' Starting rights for ChildForm. Every narrowing step below only ANDs flags off, so a
        ' right missing here can never be granted later.
        Rights = SecurityRepository.FindObjectRights(ObjectName) 'Determines user rights to the form.

        'Initializes the validation class that checks security at the form level
        SecurityValidations = New ModelValidation.SecurityValidator(
        CAREDataRepository,
        ObjectName, Rights, "")

        ' Must run before the narrowing below, because it fills familyDivisionID and UserFamilyID
        ' from the child's family. A child ID that matches no row leaves both values unchanged.
        SetFamilyDivisionID(childID)

        ' Only existing children are counted. For example, two queue entries for the child make
        ' FamilyLocked 2.
        If childID > 0 Then
            FamilyLocked = CAREDataRepository._8501QueueRepository().ListByChild(childID).Count
        End If

        'Adjusts the rights the user has on the form based on the rights the user has to the record.
        'If the user has "view only division records" and the record being edited is in another division, set rights to read only
        If familyDivisionID <> 0 Then
            ' A record in a division the user may not view loses view rights here, and add, edit
            ' and delete follow with their own action names. Each line also applies the family
            ' restriction for UserFamilyID, the family loaded for the constructor's child.
            Rights.CanView = Rights.CanView And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "View") And SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 0, UserFamilyID)

            'Specific to this form - only users with Modify Access Outside User Division right should see Add Child, Edit Child, and Term Child tabs when Search Child Name is from another division
            Rights.CanAdd = Rights.CanAdd And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Add") And SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID)
            Rights.CanEdit = Rights.CanEdit And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Edit") And SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID)
            Rights.CanDelete = Rights.CanDelete And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Delete") And SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID)
        End If

        'Check User Restriction i.e. Primary Family Worker can only work with assigned Family/Child.
        If UserFamilyID <> 0 Then

            ' The family restriction is evaluated again here on its own, so a user limited to
            ' particular families is narrowed even when familyDivisionID was 0 and the block above
            ' was skipped.
            Dim canView = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 0, UserFamilyID)
            Dim canAdd = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID)
            Dim canEdit = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID)
            Dim canDelete = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID)

            Rights.CanView = Rights.CanView And canView
            Rights.CanAdd = Rights.CanAdd And canAdd
            Rights.CanEdit = Rights.CanEdit And canEdit
            Rights.CanDelete = Rights.CanDelete And canDelete

            ' Any single denied action records this summary. For example, a user who may view but
            ' not delete still gets the message, while Rights keeps CanView true.
            If Not canView Or Not canAdd Or Not canEdit Or Not canDelete Then
                SecurityValidations.ErrorSummary = "Security rights for this form have not been granted."
            End If


        End If

        ' Stores the narrowed, record-specific rights in the validator in place of the raw form
        ' rights it was built with.
        SecurityValidations.SecurityRights = Rights

        ' Runs before the general, CD9608 or emergency-contact logic in every save path. When it
        ' fails, its ErrorSummary becomes the exception text.
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")

        'Declares the validators needed for the form
        CD9608SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, "Child_subCD9608Form", SecurityRepository.FindObjectRights("Child_subCD9608Form"), "")
        ScheduleSecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, "ScheduleForm", SecurityRepository.FindObjectRights("ScheduleForm"), "")
        EmergencyContactInfoSecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, "Child_subEmergencyContactInfoForm", SecurityRepository.FindObjectRights("ChildEmergencyContactInfoForm"), "")

        ' Registration order puts the security validators first, then custom properties, then the
        ' content validators created below. Delete appends a ChildDeletionValidator to this same
        ' list later.
        Validators.Add(CD9608SecurityValidations)
        Validators.Add(EmergencyContactInfoSecurityValidations)
        Validators.Add(ScheduleSecurityValidations)
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)

        ' Content validators receive this repository instance, not the raw entity context.
        GeneralValidations = New GeneralValidator(Me)
        CD9608Validations = New CD9608Validator(Me)
        EmergencyContactInfoValidations = New EmergencyContactInfoValidator(Me)

        Validators.Add(GeneralValidations)
        Validators.Add(CD9608Validations)
        Validators.Add(EmergencyContactInfoValidations)

    End Sub

    ''' <summary>
    ''' Checks run in a fixed order, and the first failure picks the message: form add rights, the
    ''' division of child.FamilyID, the family restriction, custom properties, then general
    ''' validation. Only when all pass is the child stamped, added and saved. A FamilyID that
    ''' matches no family gives division 0 from GetFamilyDivisionID, and that 0 is what the division
    ''' check receives.
    ''' </summary>
    Public Overrides Function Create(ByVal child As Child) As Child
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(child.FamilyID, "Family"), "Add") Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, child.FamilyID) Then

                    If CustomPropertiesValidations.Validate(child) Then
                        If GeneralValidations.Validate(child) Then
                            ' EntryDate is always set here from the local clock, so any value
                            ' supplied on the incoming child is overwritten.
                            child.EntryDate = DateTime.Now

                            Entities.AddToChildren(child)
                            SaveChanges()
                            Return child
                        Else
                            Throw New ModelValidation.ModelValidationException("There was a problem trying to add the child.  Please review the errors below:")
                        End If
                    Else
                        Throw New ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                    End If

                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to add this child.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Each call appends a new ChildDeletionValidator to Validators before checking anything. It
    ''' then applies delete rights, the division of the child's stored family (looked up by child
    ''' ID), and the family restriction for UserFamilyID rather than child.FamilyID. When the
    ''' deletion validator rejects, its Message, not an ErrorSummary, becomes the exception text.
    ''' </summary>
    Public Overrides Function Delete(ByVal child As Child) As Boolean
        Dim ChildDeletionValidations As ChildDeletionValidator = New ChildDeletionValidator(Me)
        Validators.Add(ChildDeletionValidations)

        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(child.ID, "Child"), "Delete") Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID) Then

                    If ChildDeletionValidations.Validate(child) Then
                        ' DeleteObject only marks the entity. The row is removed when SaveChanges
                        ' runs, together with any other pending changes in the context.
                        Entities.DeleteObject(child)
                        SaveChanges()
                        Return True
                    Else
                        Throw New ModelValidation.ModelValidationException(ChildDeletionValidations.Message)
                    End If

                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to delete this child.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to delete data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Add rights are checked here and again in the family overload it delegates to, which receives
    ''' Nothing as the family.
    ''' </summary>
    Public Overrides Function [New]() As Child
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Return [New](Nothing)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Only edit rights are checked here, and Find then adds view rights, the family restriction
    ''' and the division check. Opening a child for editing therefore needs both edit and view
    ''' access.
    ''' </summary>
    Public Overrides Function Edit(ByVal id As Integer) As Child
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            Return Find(id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Returns a new Child with only Family set. Create must be called to validate and store it.
    ''' </summary>
    Public Overloads Function [New](ByVal family As Family) As Child
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Return New Child With {.Family = family}
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' All division and restriction flags are computed before the form edit-rights check, yet that
    ''' form check is tested first, so its message wins when several fail. When the child moves
    ''' family, both the old and the new family must pass each check. For example, moving from
    ''' family 5 to family 9 needs division and restriction edit rights on both 5 and 9. On success
    ''' only SaveChanges is called; the child is not attached or added here.
    ''' </summary>
    Public Overrides Function Update(ByVal child As Child) As Child

        Dim CanEdit As Boolean = True
        Dim CanEditFamily As Boolean = True
        ' Not binds tighter than And, so this reads "family changed, and an original family is
        ' known". With OriginalFamilyID at 0 the original-family check is skipped.
        If Not child.FamilyID = OriginalFamilyID And OriginalFamilyID > 0 Then 'The selected family ID and the original family ID are not equal, meaning the child is been moved to a new family
            If Not SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(OriginalFamilyID, "Family"), "Edit") Then 'The user does not have edit rights to the original family.
                CanEdit = False
            End If
        End If
        ' The target family is checked whether or not the child moved.
        If Not SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(child.FamilyID, "Family"), "Edit") Then
            CanEdit = False
        End If

        'Check to see if the user is restricted to a family
        If Not child.FamilyID = OriginalFamilyID And OriginalFamilyID > 0 Then 'The selected family ID and the original family ID are not equal, meaning the child is been moved to a new family
            If Not SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, OriginalFamilyID) Then 'The user does not have edit rights to the original family.
                CanEditFamily = False
            End If
        End If
        If Not SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, child.FamilyID) Then
            CanEditFamily = False
        End If

        ' CanEdit carries the division result and CanEditFamily the family restriction result, so
        ' each failure gets its own message.
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            If CanEdit Then
                If CanEditFamily Then
                    If CustomPropertiesValidations.Validate(child) Then
                        If GeneralValidations.Validate(child) Then
                            SaveChanges()
                            Return child
                        Else
                            Throw New ModelValidation.ModelValidationException("There was a problem trying to update the child information.  Please review the errors below:")
                        End If
                    Else
                        Throw New ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                    End If
                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to edit data for this child.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to edit data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Sets FirstEnrolled to the earliest schedule StartDate for the child: of two schedules, the
    ''' one that starts earlier supplies the date. With no schedules, Min yields no value and the
    ''' child is left unchanged. Find applies view rights and throws for a missing child.
    ''' </summary>
    Public Sub UpdateEnrolledDate(ByVal ID As Integer)
        Dim child = Find(ID)

        Dim m As Date? = (From e In Entities.Schedules
                          Where e.ChildID = ID
                          Select e.StartDate).Min()


        ' The second test also skips a StartDate equal to the default Date value, so FirstEnrolled
        ' is never set to Date.MinValue.
        If m.HasValue AndAlso m.Value <> Nothing Then
            child.FirstEnrolled = m
            SaveChanges()
        End If

    End Sub

    ''' <summary>
    ''' ID 0 returns a blank Child without querying, though view rights are still required. Any
    ''' other ID loads the child with its Family, then checks the family restriction on its FamilyID
    ''' and the division of that family. An unknown ID throws instead of returning Nothing.
    ''' </summary>
    Public Overrides Function Find(ByVal id As Integer) As Child
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            If id = 0 Then
                Dim child As Child = New Child()
                Return child
            Else
                ' Include("Family") is needed because the division check reads
                ' child.Family.DivisionID.
                Dim child = (From c In Entities.Children.Include("Family")
                             Where c.ID = id
                             Select c).FirstOrDefault()

                If child IsNot Nothing Then
                    If SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 0, child.FamilyID) Then
                        If SecurityValidations.CheckDivisionRights(UserID, child.Family.DivisionID, "View") Then
                            If child Is Nothing Then
                                child = New Child
                            End If
                            Return child
                        Else
                            Throw New ModelValidation.ModelValidationException("You do not have permission to view data for children outside of your division.")
                        End If
                    Else

                        Throw New ModelValidation.ModelValidationException("You do not have permission to view data for families outside of your division.")
                    End If

                Else
                    Throw New ModelValidation.ModelValidationException("The child does not exist in the system.")
                End If
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' No rights check. Returns every child with exactly this case number outside the given family,
    ''' so siblings who share the family's case number are not reported as duplicates.
    ''' </summary>
    Public Function FindDuplicateCaseNumber(ByVal CaseNumber As String, ByVal FamilyIDToExclude As Integer) As List(Of Child)
        Dim children = (From e In Entities.Children
                    Where e.CaseNumber = CaseNumber And
                            e.FamilyID <> FamilyIDToExclude
                    Select e).ToList
        Return children
    End Function

    ''' <summary>
    ''' Matches the child's GEARSClientID against both the primary and the secondary client ID of
    ''' every family except the child's own.
    ''' </summary>
    Public Function FindDuplicateFamilyGEARID(ByVal child As Child) As List(Of Family)
        Dim families = (From e In Entities.Families
                     Where (e.PrimaryGEARSClientID = child.GEARSClientID Or
                           e.SecondaryGEARSClientID = child.GEARSClientID) And
                           child.FamilyID <> e.ID
                       Select e).ToList()
        Return families
    End Function

    ''' <summary>
    ''' Other children with the same GEARSClientID. The child's own ID is excluded, so a new child
    ''' with ID 0 is compared against all children.
    ''' </summary>
    Public Function FindDuplicateGEARID(ByVal child As Child) As List(Of Child)
        Dim children = (From e In Entities.Children
                    Where e.GEARSClientID = child.GEARSClientID And
                            child.ID <> e.ID
                    Select e).ToList
        Return children
    End Function

    ''' <summary>
    ''' Dashes are stripped on both sides before comparing, so "12-34" and "1234" match.
    ''' ChildIDToExclude keeps the child being edited out of its own result, and 0 excludes nothing.
    ''' </summary>
    Public Function FindBySSN(ByVal SSN As String, Optional ByVal ChildIDToExclude As Integer = 0) As List(Of Child)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Dim children = (From s In Entities.Children
                         Select s)

            If ChildIDToExclude <> 0 Then
                children = (From s In children
                            Where s.SSN.Replace("-", "") = SSN.Replace("-", "") And
                                  s.ID <> ChildIDToExclude
                            Select s)
            Else
                children = (From s In children
                            Where s.SSN.Replace("-", "") = SSN.Replace("-", "")
                            Select s)
            End If

            ' The query is built in stages and executes only once, here.
            Return children.ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' No rights check is made here; any narrowing by user comes from limitByUser and userID passed
    ''' to SearchChild. SearchChild on Entities receives Nothing as its second argument. The results
    ''' are materialized with ToList before AsQueryable, so further LINQ on the returned value runs
    ''' in memory, not in the database.
    ''' </summary>
    Public Function Search(ByVal childID As Integer?,
                           ByVal childName As String,
                           ByVal caseNumber As String,
                           ByVal birthDateFrom As Date?,
                           ByVal birthDateTo As Date?,
                           ByVal showTerminated As Short,
                           ByVal termDateFrom As Date?,
                           ByVal termDateTo As Date?,
                           ByVal effectiveDate As Date?,
                           ByVal searchString As String,
                           ByVal searchByChildID As Boolean,
                           ByVal searchByChildName As Boolean,
                           ByVal searchByCaseNumber As Boolean,
                           ByVal searchByBirthDate As Boolean,
                           ByVal limitByUser As Boolean,
                           ByVal userID As Integer?
                           ) As IQueryable(Of SearchChildResult)

        Dim result As IQueryable(Of SearchChildResult)
        Try
            result = (Entities.SearchChild(childID,
                                          Nothing,
                                          childName,
                                          caseNumber,
                                          birthDateFrom,
                                          birthDateTo,
                                          showTerminated,
                                          termDateFrom,
                                          termDateTo,
                                          effectiveDate,
                                          searchString,
                                          searchByChildID,
                                          searchByChildName,
                                          searchByCaseNumber,
                                          searchByBirthDate,
                                          limitByUser,
                                          userID
                                          ).ToList()).AsQueryable()
        Catch ex As Exception
            Throw
        End Try


        Return result
    End Function

    ''' <summary>
    ''' Prefix match on LastName, sorted by last name and then first name. The query is returned
    ''' unexecuted, so it runs each time the caller enumerates it.
    ''' </summary>
    Public Function SearchByLastName(ByVal LastName As String) _
        As IQueryable(Of Child)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return (From child In Entities.Children
                    Where child.LastName.StartsWith(LastName)
                    Order By child.LastName, child.FirstName
                    Select child)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Returns every child in the same family as the given child, that child included. The
    ''' parameter is reused to hold the family ID after the first lookup.
    ''' </summary>
    Public Function ChildrenList(ByVal ChildId As Integer) _
                                     As List(Of Child)
        Dim child = (From e In Entities.Children
                  Where e.ID = ChildId).FirstOrDefault

        ChildId = child.FamilyID

        Dim children = (From e In Entities.Children
                        Where e.FamilyID = ChildId).ToList
        Return children
    End Function

    ''' <summary>
    ''' Edit rights come from the CD9608 sub-form validator, but the division and family restriction
    ''' checks use the main SecurityValidations. The restriction check passes DataRestriction.Family
    ''' where Create and Update pass 0. The division is looked up from the stored child by ID, not
    ''' from child.FamilyID.
    ''' </summary>
    Public Function UpdateCD9608(ByVal child As Child) As Child
        If CD9608SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(child.ID, "Child"), "Edit") Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", DataRestriction.Family, child.FamilyID) Then
                    If CustomPropertiesValidations.Validate(child) Then
                        If CD9608Validations.Validate(child) Then
                            SaveChanges()
                            Return child
                        Else
                            Throw New ModelValidation.ModelValidationException("There was a problem trying to update the child information.  Please review the errors below:")
                        End If
                    Else
                        Throw New ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                    End If
                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to edit data for this child.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to edit data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(CD9608SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Uses the same check sequence as UpdateCD9608, gated by the emergency-contact sub-form
    ''' rights. Only the custom properties validator runs before saving.
    ''' </summary>
    Public Function UpdateEmergencyContactInfo(ByVal child As Child) As Child
        If EmergencyContactInfoSecurityValidations.HasEditRights("You do not have premission to edit child emergency contact Information", 0) Then
            If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(child.ID, "Child"), "Edit") Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", DataRestriction.Family, child.FamilyID) Then
                    If CustomPropertiesValidations.Validate(child) Then
                        SaveChanges()
                        Return child

                    Else
                        Throw New ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                    End If
                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to edit data for this child.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to edit data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary & " " & CannotEditMessage)
        End If
    End Function

    ''' <summary>
    ''' Returns one special-need row with its SpecialNeed lookup loaded, or Nothing for an unknown
    ''' ID. The Add and Update helpers below return their result through this method.
    ''' </summary>
    Public Function ChildSpecialNeed(ByVal ID As Integer) As ChildSpecialNeed
        Return (From cs In Entities.ChildSpecialNeeds.Include("SpecialNeed")
                Where cs.ID = ID
                Select cs).FirstOrDefault
    End Function

    ''' <summary>
    ''' Filters through the Child navigation and loads SpecialNeed for each returned row.
    ''' </summary>
    Public Function ChildSpecialNeeds(ByVal ChildID As Integer) As List(Of ChildSpecialNeed)
        Return (From cs In Entities.ChildSpecialNeeds.Include("SpecialNeed")
                Where cs.Child.ID = ChildID
                Select cs).ToList
    End Function

    ''' <summary>
    ''' Keeps the special needs whose date range overlaps the given range, treating a missing date
    ''' on a row as open-ended. With a range from day 10 to day 20, a need from day 5 to day 12 is
    ''' kept and one from day 1 to day 8 is dropped. Leaving either bound empty skips that side of
    ''' the filter.
    ''' </summary>
    Public Function ChildSpecialNeedsBasedOnScheduleDate(ByVal ChildID As Integer, ByVal StartDate As Date?, ByVal StopDate As Date?) _
        As List(Of ChildSpecialNeed)
        Dim specialneeds = (From cs In Entities.ChildSpecialNeeds.Include("SpecialNeed")
                        Where cs.Child.ID = ChildID)

        If StartDate.HasValue Then
            specialneeds = (From s In specialneeds
                            Where StartDate <= s.StopDate Or s.StopDate = Nothing)
        End If
        If StopDate.HasValue Then
            specialneeds = (From s In specialneeds
                            Where StopDate >= s.StartDate Or s.StartDate = Nothing)
        End If
        Return specialneeds.ToList()
    End Function

    ''' <summary>
    ''' Adding the row to the child's collection ties it to the child. After SaveChanges its
    ''' generated ID is used to reload it with SpecialNeed included.
    ''' </summary>
    Public Function AddChildSpecialNeed(ByVal child As Child, ByVal specialNeed As ChildSpecialNeed) As ChildSpecialNeed
        child.ChildSpecialNeeds.Add(specialNeed)
        SaveChanges()
        Return ChildSpecialNeed(specialNeed.ID)
    End Function

    ''' <summary>
    ''' Marks the row deleted and saves immediately, which also writes any other pending changes in
    ''' the context.
    ''' </summary>
    Public Sub RemoveChildSpecialNeed(ByVal child As Child, ByVal specialNeed As ChildSpecialNeed)
        Entities.DeleteObject(specialNeed)
        SaveChanges()
    End Sub

    ''' <summary>
    ''' Expects the edited row to be tracked by the context already. SaveChanges writes every
    ''' pending change, then the row is reloaded by ID.
    ''' </summary>
    Public Function UpdateChildSpecialNeed(ByVal specialNeed As ChildSpecialNeed) As ChildSpecialNeed
        SaveChanges()
        Return ChildSpecialNeed(specialNeed.ID)
    End Function

    ''' <summary>
    ''' Queries ChildSpecialNeeds with SpecialNeed loaded, the same query as ChildSpecialNeed.
    ''' AddChildRace, RemoveChildRace and UpdateChildRace likewise operate on ChildSpecialNeed rows.
    ''' </summary>
    Public Function ChildRace(ByVal ID As Integer) As ChildSpecialNeed
        Return (From cs In Entities.ChildSpecialNeeds.Include("SpecialNeed")
                Where cs.ID = ID
                Select cs).FirstOrDefault
    End Function

    Public Function ChildRaces(ByVal ChildID As Integer) As List(Of ChildSpecialNeed)
        Return (From cs In Entities.ChildSpecialNeeds.Include("SpecialNeed")
                Where cs.Child.ID = ChildID
                Select cs).ToList
    End Function

    Public Function AddChildRace(ByVal child As Child, ByVal specialNeed As ChildSpecialNeed) As ChildSpecialNeed
        child.ChildSpecialNeeds.Add(specialNeed)
        SaveChanges()
        Return ChildSpecialNeed(specialNeed.ID)
    End Function

    Public Sub RemoveChildRace(ByVal child As Child, ByVal specialNeed As ChildSpecialNeed)
        Entities.DeleteObject(specialNeed)
        SaveChanges()
    End Sub

    Public Function UpdateChildRace(ByVal specialNeed As ChildSpecialNeed) As ChildSpecialNeed
        SaveChanges()
        Return ChildSpecialNeed(specialNeed.ID)
    End Function

    ''' <summary>
    ''' No-care reasons follow the special-need pattern but load the NoCareReason lookup.
    ''' </summary>
    Public Function ChildNoCareReason(ByVal ChildNoCareReasonID As Integer) As ChildNoCareReason
        Return (From ncr In Entities.ChildNoCareReasons.Include("NoCareReason")
                Where ncr.ID = ChildNoCareReasonID
                Select ncr).FirstOrDefault
    End Function

    ''' <summary>
    ''' Filters on the ChildID column directly rather than through the Child navigation.
    ''' </summary>
    Public Function ChildNoCareReasons(ByVal ChildID As Integer) As List(Of ChildNoCareReason)
        Return (From r In Entities.ChildNoCareReasons.Include("NoCareReason")
                Where r.ChildID = ChildID
                Select r).ToList
    End Function

    ''' <summary>
    ''' Saves through the child's collection, then reloads by the generated ID so NoCareReason is
    ''' loaded.
    ''' </summary>
    Public Function AddNoCareReason(ByVal child As Child, ByVal noCareReason As ChildNoCareReason) As ChildNoCareReason
        child.ChildNoCareReasons.Add(noCareReason)
        SaveChanges()
        Return ChildNoCareReason(noCareReason.ID)
    End Function

    Public Function UpdateNoCareReason(ByVal noCareReason As ChildNoCareReason) As ChildNoCareReason
        SaveChanges()
        Return ChildNoCareReason(noCareReason.ID)
    End Function

    Public Sub RemoveNoCareReason(ByVal child As Child, ByVal noCareReason As ChildNoCareReason)
        Entities.DeleteObject(noCareReason)
        SaveChanges()
    End Sub

    ''' <summary>
    ''' Unlike ChildSchedules, this lookup does not load Provider.
    ''' </summary>
    Public Function ChildSchedule(ByVal ID As Integer) As Schedule
        Return (From cs In Entities.Schedules
                Where cs.ID = ID
                Select cs).FirstOrDefault
    End Function

    ''' <summary>
    ''' Newest StopDate first; schedules with the same StopDate are ordered by StartDate ascending.
    ''' </summary>
    Public Function ChildSchedules(ByVal ChildID As Integer) As List(Of Schedule)
        Return (From cs In Entities.Schedules.Include("Provider")
                Where cs.Child.ID = ChildID
                Order By cs.StopDate Descending, cs.StartDate
                Select cs).ToList
    End Function

    ''' <summary>
    ''' Schedules with no StopDate come first, because ordering by HasValue puts False before True.
    ''' The rest follow by StopDate newest first, then rows with a StartDate before rows without,
    ''' then StartDate newest first. Each schedule then takes its rate values from its lowest-ID
    ''' detail whose PaymentType code is "01", which costs one extra query per schedule.
    ''' </summary>
    Public Function sqlChildSchedules(ByVal ChildID As System.Nullable(Of Integer)) As List(Of Schedule)
        Dim list As List(Of Schedule) = (From s In Entities.Schedules.Include("Provider")
                                         Where s.Child.ID = ChildID
                                         Select s).OrderBy(Function(e) e.StopDate.HasValue).ThenByDescending(Function(sto) sto.StopDate).ThenByDescending(Function(stav) stav.StartDate.HasValue).ThenByDescending(Function(e) e.StartDate).ToList

        For Each schedule In list
            Dim detail = (From i In Entities.ScheduleDetails.Include("Program").Include("RateType")
                          Where i.Schedule.ID = schedule.ID).Where(Function(p) p.PaymentType.Code = "01").OrderBy(Function(s) s.ID).FirstOrDefault
            ' A schedule without a matching detail keeps whatever RateType and rate values it
            ' already had.
            If detail IsNot Nothing Then
                ' RateType is cleared first so a detail with no RateType leaves an empty name
                ' rather than a stale one.
                schedule.RateType = ""
                If detail.RateType IsNot Nothing Then
                    schedule.RateType = detail.RateType.Name
                End If
                ' A missing rate is stored as 0.0. For example, a null FullTimeRate with a
                ' PartTimeRate of 12.5 yields 0.0 and 12.5.
                schedule.FullFeeRate = IIf(detail.FullFeeRate Is Nothing, 0.0, detail.FullFeeRate)
                schedule.FullTimeRate = IIf(detail.FullTimeRate Is Nothing, 0.0, detail.FullTimeRate)
                schedule.PartTimeRate = IIf(detail.PartTimeRate Is Nothing, 0.0, detail.PartTimeRate)
            End If
        Next
        Return list
    End Function

    ''' <summary>
    ''' Loads both School and SchoolTrack so the row can be displayed without further queries.
    ''' </summary>
    Public Function ChildSchool(ByVal ID As Integer) As ChildSchool
        Return (From cs In Entities.ChildSchools.Include("School").Include("SchoolTrack")
                Where cs.ID = ID
                Select cs).FirstOrDefault
    End Function

    ''' <summary>
    ''' Newest StartDate first; equal start dates are ordered by StopDate ascending.
    ''' </summary>
    Public Function ChildSchools(ByVal ChildID As Integer) As List(Of ChildSchool)
        Return (From cs In Entities.ChildSchools.Include("School").Include("SchoolTrack")
                Where cs.Child.ID = ChildID
                Select cs).OrderByDescending( _
                    Function(cs As ChildSchool) cs.StartDate).ThenBy( _
                    Function(cs As ChildSchool) cs.StopDate).ToList
    End Function

    ''' <summary>
    ''' Saves through the child's collection, then reloads by ID with School and SchoolTrack loaded.
    ''' </summary>
    Public Function AddChildSchool(ByVal child As Child, ByVal school As ChildSchool) As ChildSchool
        child.ChildSchools.Add(school)
        SaveChanges()
        Return ChildSchool(school.ID)
    End Function

    Public Sub RemoveChildSchool(ByVal child As Child, ByVal school As ChildSchool)
        Entities.DeleteObject(school)
        SaveChanges()
    End Sub

    Public Function UpdateChildSchool(ByVal school As ChildSchool) As ChildSchool
        SaveChanges()
        Return ChildSchool(school.ID)
    End Function

    ''' <summary>
    ''' Returns the tracks belonging to one school, in no particular order.
    ''' </summary>
    Public Function SchoolTracks(ByVal SchoolID As Integer) As List(Of SchoolTrack)
        Return (From st In Entities.SchoolTracks
                    Where st.School.ID = SchoolID
                    Select st).ToList()
    End Function

    Public Function ChildAbsence(ByVal ID As Integer) As ChildAbsence
        Return (From cs In Entities.ChildAbsences.Include("AbsenceType")
                Where cs.ID = ID
                Select cs).FirstOrDefault
    End Function

    ''' <summary>
    ''' Newest absence StartDate first, with AbsenceType loaded.
    ''' </summary>
    Public Function ChildAbsences(ByVal ChildID As Integer) As List(Of ChildAbsence)
        Return (From cs In Entities.ChildAbsences.Include("AbsenceType")
                Where cs.Child.ID = ChildID
                Select cs).OrderByDescending(Function(cs As ChildAbsence) cs.StartDate).ToList
    End Function

    ''' <summary>
    ''' Saves through the child's collection, then reloads by ID with AbsenceType loaded.
    ''' </summary>
    Public Function AddChildAbsence(ByVal child As Child, ByVal absence As ChildAbsence) As ChildAbsence
        child.ChildAbsences.Add(absence)
        SaveChanges()
        Return ChildAbsence(absence.ID)
    End Function

    Public Sub RemoveChildAbsence(ByVal child As Child, ByVal absence As ChildAbsence)
        Entities.DeleteObject(absence)
        SaveChanges()
    End Sub

    ''' <summary>
    ''' LOA rows are loaded without Include, so no related entities are preloaded.
    ''' </summary>
    Public Function ChildLOA(ByVal ID As Integer) As ChildLOA
        Return (From cloa In Entities.ChildLOAs
                Where cloa.ID = ID
                Select cloa).FirstOrDefault
    End Function

    ''' <summary>
    ''' Newest StartDate first; equal start dates are ordered by StopDate ascending.
    ''' </summary>
    Public Function ChildLOAs(ByVal ChildID As Integer) As List(Of ChildLOA)
        Return (From cloa In Entities.ChildLOAs
                Where cloa.Child.ID = ChildID
                Select cloa).OrderByDescending(Function(cloa As ChildLOA) cloa.StartDate).ThenBy(Function(cloa As ChildLOA) cloa.StopDate).ToList
    End Function

    Public Function AddChildLOA(ByVal child As Child, ByVal loa As ChildLOA) As ChildLOA
        child.ChildLOAs.Add(loa)
        SaveChanges()
        Return ChildLOA(loa.ID)
    End Function

    Public Sub RemoveChildLOA(ByVal child As Child, ByVal loa As ChildLOA)
        Entities.DeleteObject(loa)
        SaveChanges()
    End Sub

    Public Function UpdateChildLOA(ByVal loa As ChildLOA) As ChildLOA
        SaveChanges()
        Return ChildLOA(loa.ID)
    End Function

    Public Function ChildImmunization(ByVal ID As Integer) As ChildImmunization
        Return (From ci In Entities.ChildImmunizations
                Where ci.ID = ID
                Select ci).FirstOrDefault
    End Function

    ''' <summary>
    ''' Most recent ImmunizationDate first.
    ''' </summary>
    Public Function ChildImmunizations(ByVal ChildID As Integer) As List(Of ChildImmunization)
        Return (From ci In Entities.ChildImmunizations
                Where ci.Child.ID = ChildID
                Select ci).OrderByDescending(Function(ci As ChildImmunization) ci.ImmunizationDate).ToList
    End Function

    Public Function AddChildImmunization(ByVal child As Child, ByVal immunization As ChildImmunization) _
        As ChildImmunization
        child.ChildImmunizations.Add(immunization)
        SaveChanges()
        Return ChildImmunization(immunization.ID)
    End Function

    Public Sub RemoveChildImmunization(ByVal child As Child, ByVal immunization As ChildImmunization)
        Entities.DeleteObject(immunization)
        SaveChanges()
    End Sub

    Public Function UpdateChildImmunization(ByVal immunization As ChildImmunization) As ChildImmunization
        SaveChanges()
        Return ChildImmunization(immunization.ID)
    End Function

    ''' <summary>
    ''' Loads the child, program, provider and entry and update users with the payment, so a single
    ''' query serves the display.
    ''' </summary>
    Public Function FixedPayment(ByVal ID As Integer) As FixedPayment
        Return (From cs In Entities.FixedPayments.Include("Child").Include("Program").Include("Provider").Include("EntryUser").Include("UpdateUser")
                Where cs.ID = ID
                Select cs).FirstOrDefault
    End Function

    ''' <summary>
    ''' Newest StartDate first, with the same related entities loaded as the single-row lookup.
    ''' </summary>
    Public Function FixedPayments(ByVal ChildID As Integer) As List(Of FixedPayment)
        Return (From cs In Entities.FixedPayments.Include("Child").Include("Program").Include("Provider").Include("EntryUser").Include("UpdateUser")
                Where cs.Child.ID = ChildID
                Select cs).OrderByDescending(Function(cs As FixedPayment) cs.StartDate).ToList
    End Function

    Public Function AddFixedPayment(ByVal child As Child, ByVal payment As FixedPayment) As FixedPayment
        child.FixedPayments.Add(payment)
        SaveChanges()
        Return FixedPayment(payment.ID)
    End Function

    Public Sub RemoveFixedPayment(ByVal child As Child, ByVal payment As FixedPayment)
        Entities.DeleteObject(payment)
        SaveChanges()
    End Sub

    Public Function UpdateFixedPayment(ByVal payment As FixedPayment) As FixedPayment
        SaveChanges()
        Return FixedPayment(payment.ID)
    End Function

    ''' <summary>
    ''' Loads the child with its Family and copies that family's DivisionID and ID into
    ''' familyDivisionID and UserFamilyID. When no child matches, both keep their previous values.
    ''' </summary>
    Private Sub SetFamilyDivisionID(ByVal childID As Integer)
        Dim child = (From c In Entities.Children.Include("Family")
                     Where c.ID = childID
                     Select c).FirstOrDefault()

        If child IsNot Nothing Then
            Me.familyDivisionID = child.Family.DivisionID
            Me.UserFamilyID = child.FamilyID
        End If

    End Sub

    ''' <summary>
    ''' Resolves a division from either a child ID, through its Family, or a family ID. A miss, or a
    ''' recordType other than "Child" or "Family", gives 0. Create and Update pass a FamilyID with
    ''' "Family"; Delete and the sub-form updates pass a child ID with "Child". The ID must match
    ''' the record type, or the wrong table is searched.
    ''' </summary>
    Private Function GetFamilyDivisionID(ByVal id As Integer, Optional ByVal recordType As String = "Child") As Integer
        If recordType = "Child" Then
            Dim child As Child = (From c In Entities.Children.Include("Family")
                         Where c.ID = id
                         Select c).FirstOrDefault()

            If Not child Is Nothing Then

                Return child.Family.DivisionID
            Else
                Return 0
            End If
        ElseIf recordType = "Family" Then
            Dim family As Family = (From f In Entities.Families
                         Where f.ID = id
                         Select f).FirstOrDefault()

            If Not family Is Nothing Then

                Return family.DivisionID
            Else
                Return 0
            End If
        Else
            Return 0
        End If

    End Function

    ''' <summary>
    ''' Builds a two-part age phrase: the age from CalculateAge, then "years as of" followed by the
    ''' date. The ChildAgeAsOfDate system option is preferred, and ProjectionStart is used when that
    ''' option is empty. With no birth date the list is returned empty.
    ''' </summary>
    Public Function ChildAsOfYearInfo(ByVal ChildDOB As Date?) As List(Of String)
        Dim results As New List(Of String)

        Dim ageasofdate As Object = Utilities.DefaultIfEmpty(New DatabaseUtilities(Entities.Connection).GetSystemOption("ChildAgeAsOfDate"), Nothing)
        Dim newprojectionstart As Object = Utilities.DefaultIfEmpty(New DatabaseUtilities(Entities.Connection).GetSystemOption("ProjectionStart"), Nothing)
        Dim minyear = DatePart("yyyy", newprojectionstart) 'Getting minyear from projection start in System Options.

        If ChildDOB.HasValue Then
            If ageasofdate IsNot Nothing Then 'If age as of date exists, calculate age.
                results.Add(Utilities.CalculateAge(ChildDOB, ageasofdate))
                results.Add("years as of " & CDate(ageasofdate) & ".")
            Else    'If Age as of date does not exist then use projection date instead.
                results.Add(Utilities.CalculateAge(ChildDOB, newprojectionstart))
                results.Add("years as of " & CDate(newprojectionstart) & ".")
            End If

        End If

        Return results
    End Function

    ''' <summary>
    ''' Passes the child's details and the current UserID to the CountyCELinsChild function on
    ''' Entities and returns its integer result. A numeric gradeLevelID is parsed for the school-age
    ''' argument, and anything else is sent as Nothing: "3" sends 3, while "K" sends Nothing.
    ''' BirthDate goes through ReplaceValue with Date.MinValue as the value to replace and Nothing
    ''' as the replacement.
    ''' </summary>
    Public Function CountyCELinsChild(ByVal familyID As Integer, ByVal childId As Integer, ByVal FirstName As String, ByVal LastName As String, _
                                       ByVal BirthDate As Date, ByVal SpecialNeeds As Boolean, _
                                       ByVal SpecialNeedsCode As String, ByVal FosterChild As Boolean, _
                                       ByVal PreviouslyServed11Or12YearOld As Boolean, _
                                       ByVal LimitedEnglishProficient As Boolean, ByVal ExceptionalNeeds As Boolean, _
                                       ByVal EthnicityCode As String, ByVal GenderCode As String, _
                                       ByVal gradeLevelID As String) As Integer
        Dim CountyCELinSchoolAge As System.Nullable(Of Integer)

        CountyCELinSchoolAge = Nothing
        If IsNumeric(gradeLevelID) Then
            CountyCELinSchoolAge = Integer.Parse(gradeLevelID)
        End If
        Return Entities.CountyCELinsChild(familyID, _
                                       childId, _
                                       FirstName, _
                                       LastName, _
                                       Utilities.ReplaceValue(BirthDate, Date.MinValue, Nothing), _
                                       SpecialNeeds, _
                                       SpecialNeedsCode, _
                                       FosterChild, _
                                       PreviouslyServed11Or12YearOld, _
                                       LimitedEnglishProficient, _
                                       ExceptionalNeeds, _
                                       EthnicityCode, _
                                       GenderCode,
                                       CountyCELinSchoolAge,
                                       UserID)
    End Function

    ''' <summary>
    ''' Returns the first child whose first name, last name, birth date and family primary first
    ''' name all match, or Nothing when none does.
    ''' </summary>
    Public Function DuplicateChildren(ByVal FamilyPrimaryFirstName As String, ByVal FirstName As String, ByVal LastName As String, ByVal BirthDate As Nullable(Of Date)) As Child
        Return (From e In Entities.Children.Include("Family")
                Where e.Family.PrimaryFirstName = FamilyPrimaryFirstName And
                      e.FirstName = FirstName And
                      e.LastName = LastName And
                      e.BirthDate = BirthDate).FirstOrDefault()
    End Function

    Public Function Ethnicities() _
                                    As List(Of Ethnicity)
        Return (From e In Entities.Ethnicities
                    Select e).ToList
    End Function

    Public Function Genders() As List(Of Gender)
        Return (From g In Entities.Genders
                Select g).ToList
    End Function

    ''' <summary>
    ''' FirstOrDefault fetches at most one row, so this is an existence test for attendance history
    ''' tied to the child. The four methods below repeat the same test against fee and payment
    ''' history tables, current and archived.
    ''' </summary>
    Public Function HasAttendanceHistoryItems(ByVal ChildID As Integer) As Boolean
        Dim item = (From e In Entities.AttendanceHistoryItems
                    Where e.ChildID = ChildID).FirstOrDefault

        If item Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Function HasFamilyFeeHistoryItems(ByVal ChildID As Integer) As Boolean
        Dim item = (From e In Entities.FamilyFeeHistoryItems
                    Where e.ChildID = ChildID).FirstOrDefault

        If item Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Archived fee history sits in its own table, so a full check of a child's fee history needs
    ''' both this method and HasFamilyFeeHistoryItems.
    ''' </summary>
    Public Function HasFamilyFeeHistoryArchivedItems(ByVal ChildID As Integer) As Boolean
        Dim item = (From e In Entities.FamilyFeeHistoryArchiveItems
                    Where e.ChildID = ChildID).FirstOrDefault

        If item Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Function HasProviderPaymentHistoryItems(ByVal ChildID As Integer) As Boolean
        Dim item = (From e In Entities.ProviderPaymentHistoryItems
                    Where e.ChildID = ChildID).FirstOrDefault

        If item Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Function HasProviderPaymentHistoryArchiveItems(ByVal ChildID As Integer) As Boolean
        Dim item = (From e In Entities.ProviderPaymentHistoryArchiveItems
                    Where e.ChildID = ChildID).FirstOrDefault

        If item Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Function NativeLanguages() As List(Of NativeLanguage)
        Return (From nl In Entities.NativeLanguages
                Select nl).ToList
    End Function

    ''' <summary>
    ''' Returns 0 when no program has the code, because FirstOrDefault over an Integer projection
    ''' yields 0.
    ''' </summary>
    Public Function ProgramIdByCode(ByVal code As String) As Integer
        Return (From e In Entities.Programs
                    Where e.Code = code
                    Select e.ID).FirstOrDefault
    End Function

    Public Function Races() As List(Of Race)
        Return (From r In Entities.Races
                Select r).ToList
    End Function
    ''' <summary>
    ''' True when the child has at least one status entry whose status has RedFlag set and whose
    ''' date range encloses the current local time, with a missing start or stop date treated as
    ''' open.
    ''' </summary>
    Public Function RedFlagStatus(ByVal ChildID As Integer) As Boolean

        Dim RedFlag = From s In Entities.ChildStatusEntries.Include("ChildStatus")
                      Where s.ChildID = ChildID _
                      And s.ChildStatus.RedFlag = True _
                      And ((s.StatusStartDate <= Date.Now Or s.StatusStartDate = Nothing) _
                            And (s.StatusStopDate >= Date.Now Or s.StatusStopDate = Nothing))

        Dim entries = RedFlag.ToList

        If IsNothing(RedFlag.FirstOrDefault) Then
            Return False
        End If

        Return True


    End Function

    ''' <summary>
    ''' Recomputes ChildForm rights for a given child by ANDing division and family-restriction
    ''' results into the raw form rights. The division checks use familyDivisionID as set by the
    ''' constructor, not the division of this child's family. Find throws for a missing or hidden
    ''' child. ID 0 gives a blank child with FamilyID 0, so the raw form rights come back unchanged.
    ''' </summary>
    Public Function ReturnSecurityRights(ByVal ChildID As Integer?) As SecurityRight

        Dim Rights = SecurityRepository.FindObjectRights("ChildForm")
        Dim child = Find(ChildID)

        ' Overwrites the repository-wide UserFamilyID, so later calls that read it, such as
        ' Delete, use this child's family.
        Me.UserFamilyID = child.FamilyID

        If Not UserFamilyID = 0 Then

            Dim canView = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 0, UserFamilyID)
            Dim canAdd = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID)
            Dim canEdit = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID)
            Dim canDelete = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID)

            Rights.CanView = Rights.CanView And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "View") And canView
            Rights.CanAdd = Rights.CanAdd And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Add") And canAdd
            Rights.CanEdit = Rights.CanEdit And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Edit") And canEdit
            Rights.CanDelete = Rights.CanDelete And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Delete") And canDelete

        End If

        Return Rights

    End Function


    ''' <summary>
    ''' The final OrderByDescending replaces the earlier Order By, so schedules come back newest
    ''' StartDate first.
    ''' </summary>
    Public Function Schedules(ByVal ChildID As Integer) As List(Of Schedule)
        Return (From s In Entities.Schedules.Include("Provider")
                Where s.Child.ID = ChildID
                Order By s.StartDate
                Select s).OrderByDescending(Function(s As Schedule) s.StartDate).ToList
    End Function

    Public Function TerminationReasons() As List(Of TerminationReason)
        Return (From t In Entities.TerminationReasons
                Select t).ToList
    End Function

    ''' <summary>
    ''' Reads the AllowDupChildSSN system option, with 0 when it is empty.
    ''' </summary>
    Public Function AllowDuplicateSSN() As Integer
        Return Utilities.DefaultIfEmpty(New DatabaseUtilities(Entities.Connection).GetSystemOption("AllowDupChildSSN"), 0)
    End Function

    ''' <summary>
    ''' Returns 1 only when the option is 0, the child's term date is after the family's
    ''' CertStopDate, and that CertStopDate is set; otherwise it returns 0. For example, a term date
    ''' a week past the cert stop date with the option at 0 gives 1, and the same dates with the
    ''' option at 1 give 0.
    ''' </summary>
    Public Function AllowTermGreaterThanCertStop(ByVal ChildID As Integer) As Integer

        Dim AllowTerminateGreaterThanCertStop As Integer = Utilities.DefaultIfEmpty(New DatabaseUtilities(Entities.Connection).GetSystemOption("AllowChildTermGreaterThanCertStop"), 0)

        Dim retVal As Integer = 0

        Dim familyID = (From e In Entities.Children
                        Where e.ID = ChildID
                        Select FamID = e.FamilyID).FirstOrDefault

        ' GetTermDate goes through Find, so view rights are required and a missing child throws
        ' here.
        Dim termDate As Date = Me.GetTermDate(ChildID)

        Dim f = (From e In Entities.Families
                 Where e.ID = familyID
                 Select e).FirstOrDefault

        If Not f Is Nothing Then
            ' A missing CertStopDate becomes Date.MinValue through CDate(Nothing), which the
            ' MinValue test below excludes.
            Dim familyCertStopDate As Date = CDate(IIf(f.CertStopDate.HasValue, f.CertStopDate, Nothing))

            If AllowTerminateGreaterThanCertStop = 0 And termDate > familyCertStopDate And familyCertStopDate <> Date.MinValue Then
                retVal = 1
            End If
        End If


        Return retVal
    End Function

    ''' <summary>
    ''' Returns the family's case number only when both the DefaultCaseNumber and
    ''' ChildGetsFamilyCaseNumber options are 1 and the family has a case number; otherwise it
    ''' returns Nothing.
    ''' </summary>
    Public Function ChildGetsFamilyCaseNumber(ByVal familyID As Integer) As String

        'Check the default case number system option
        Dim DefaultCsNumSysOption As Integer = Utilities.DefaultIfEmpty(New DatabaseUtilities(Entities.Connection).GetSystemOption("DefaultCaseNumber"), 0)

        'Check the child gets family case number system option
        Dim ChildGetsFamCsNum As Integer = Utilities.DefaultIfEmpty(New DatabaseUtilities(Entities.Connection).GetSystemOption("ChildGetsFamilyCaseNumber"), 0)

        'Get the family (since the child was not found, there was no record of them in the database).
        Dim f = (From e In Entities.Families
                 Where e.ID = familyID And e.CaseNumber IsNot Nothing
                 Select e).FirstOrDefault

        If ChildGetsFamCsNum = 1 And DefaultCsNumSysOption = 1 Then
            If Not f Is Nothing Then
                Return f.CaseNumber
            Else
                Return Nothing
            End If
        Else
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Returns the ReqChildEnrollDateAfterFamilyFirstSrvDate option value when the enrolled date
    ''' falls before the family's FirstServedDate, otherwise 0. A family without FirstServedDate
    ''' uses Date.MinValue, which no date precedes, so the result is 0. A null EnrolledDate makes
    ''' the comparison Nothing, which If treats as false.
    ''' </summary>
    Public Function CheckEnrollmentDatePriorToFamilyServedDateOptions(ByVal EnrolledDate As System.Nullable(Of Date), ByVal FamilyID As Integer) As Integer

        Dim retVal As Integer = 0
        Dim f = (From e In Entities.Families
                 Where e.ID = FamilyID
                 Select e).FirstOrDefault

        Dim FamilyFirstServedDate As Date = If(f.FirstServedDate Is Nothing, Date.MinValue, f.FirstServedDate.Value)

        'Get ReqChildEnrollDateAfterFamilyFirstSrvDate system option
        Dim ReqChildEnrollDateAfterFamilyFirstSrvDate As Object = Utilities.DefaultIfEmpty(New DatabaseUtilities(Entities.Connection).GetSystemOption("ReqChildEnrollDateAfterFamilyFirstSrvDate"), 0)
        If EnrolledDate < FamilyFirstServedDate And EnrolledDate <> Date.MinValue Then
            retVal = ReqChildEnrollDateAfterFamilyFirstSrvDate
        End If
        Return retVal
    End Function

    ''' <summary>
    ''' Like ChildGetsFamilyCaseNumber but gated only by the DefaultCaseNumber option being 1.
    ''' </summary>
    Public Function DefaultCaseNumber(ByVal FamilyID As Integer) As String

        'Check the default case number system option
        Dim DefaultCsNumSysOption As Integer = Utilities.DefaultIfEmpty(New DatabaseUtilities(Entities.Connection).GetSystemOption("DefaultCaseNumber"), 0)

        'Get the family (since the child was not found, there was no record of them in the database).
        Dim f = (From e In Entities.Families
                 Where e.ID = FamilyID And e.CaseNumber IsNot Nothing
                 Select e).FirstOrDefault

        If DefaultCsNumSysOption = 1 And f IsNot Nothing Then
            Return f.CaseNumber
        Else
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Returns the child's TermDate, or Date.MinValue when none is set; callers compare against
    ''' MinValue to mean no term date. Find applies rights, so this throws for a missing or hidden
    ''' child.
    ''' </summary>
    Public Function GetTermDate(ByVal ChildID As Integer) As DateTime
        Dim c As Child = Find(ChildID)
        Dim ChildTermDate As DateTime = IIf(IsNothing(c.TermDate), Nothing, c.TermDate)

        If ChildTermDate = Date.MinValue Then
            Return Date.MinValue
        End If

        Return ChildTermDate
    End Function

    ''' <summary>
    ''' Collects reminders from the race, special-need and school repositories. A result of 1 from
    ''' the race or special-need check adds a message, and a positive school result becomes the age
    ''' in its message: 6 gives "...over 6 years old.". Nothing, not an empty list, is returned when
    ''' there is nothing to report, so callers must test for Nothing.
    ''' </summary>
    Public Function Notifications(ByVal childId As Integer) _
                                  As List(Of String)
        ' Both repositories are created on the first call and reused afterwards.
        If ChildSpecialNeedRepository Is Nothing Then
            ChildSpecialNeedRepository = CAREDataRepository.ChildSpecialNeedRepository(0)
        End If

        If ChildSchoolRepository Is Nothing Then
            ChildSchoolRepository = CAREDataRepository.ChildSchoolRepository(0)
        End If
        Dim messages As New List(Of String)
        Dim result As Integer = ChildRaceRepository.RequireChildRace(childId)
        Dim result2 As Integer = ChildSpecialNeedRepository.RequireChildSpecialNeed(childId)
        Dim result3 As Integer = ChildSchoolRepository.RequireChildSchoolEntryAge(childId)
        If result = 1 Then
            messages.Add("At least one child race entry must be selected.")
        End If
        If result2 = 1 Then
            messages.Add("At least one child special need entry must be selected.")
        End If
        If result3 > 0 Then
            messages.Add("A child school entry is required for children over " & result3.ToString() & " years old.")
        End If
        If messages.Count = 0 Then
            messages = Nothing
        End If
        Return messages
    End Function

End Class
