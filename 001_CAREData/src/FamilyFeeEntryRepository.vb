Public Class FamilyFeeEntryRepository
    Inherits SecureRecordRepository(Of FamilyFeeEntry)

    ' Family repository field
    Private FamilyRepository As FamilyRepository

    ''' <summary>
    ''' Creates a FamilyFeeEntryRepository instance.
    ''' </summary>
    ''' <param name="EntityData">CAREEntities for the repository operations</param>
    ''' <param name="Username">name of the user that is connected to this repository and child objects</param>
    ''' <remarks>Child objects inherit an instance of the CAREEntities and user information from its parent repository</remarks>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        ' The base constructor takes the shared entities and the user name; the assignments after
        ' it fill members the base class declares.
        MyBase.New(EntityData, Username)

        ' A CAREDataRepository is built over the same EntityData and user name. The validators
        ' below take it, CheckDuplicate takes its connection from it, and the projected-fee
        ' methods get their FamilyRepository from it.
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ' ObjectName is the key for both the rights lookup and the two validators.
        ' ReturnSecurityRights repeats the same literal, so renaming the form means changing both
        ' places.
        ObjectName = "FamilyFeeEntryForm"
        ' These messages are handed to the HasAddRights, HasDeleteRights, HasEditRights and
        ' HasViewRights calls below. When one of those checks fails, the methods throw with
        ' SecurityValidations.ErrorSummary.
        CannotAddMessage = "You do not have permission to add a new family fee entry record."
        CannotDeleteMessage = "You do not have permission to delete family fee entry records."
        CannotEditMessage = "You do not have permission to edit family fee entry records."
        CannotViewMessage = "You do not have permission to view family fee entry records."
        ' Rights is read once, here in the constructor, and handed to the security validator built
        ' on the next lines.
        Rights = Me.SecurityRepository.FindObjectRights(ObjectName)

        ' SecurityValidations has its own field because nearly every method here calls it
        ' directly. It is also added to Validators so that it joins the base class's validator
        ' list.
        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")
        ' The security validator goes into the list ahead of the custom-properties validator.
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
    End Sub

    ''' <summary>
    ''' Creates a family fee entry record in the database
    ''' </summary>
    ''' <param name="familyFeeEntry">a family fee entry object with record information set</param>
    ''' <returns>family fee entry object for inserted record</returns>
    Public Overrides Function Create(ByVal familyFeeEntry As FamilyFeeEntry) As FamilyFeeEntry
        ' This call must come before the checks, because CheckDivisionRights and
        ' CheckUserDataRestrictionRights read familyDivisionID and UserFamilyID, which it sets. If
        ' FamilyID matches no family, both fields keep whatever an earlier call on this instance
        ' left in them.
        SetFamilyDivisionID(familyFeeEntry.FamilyID)
        ' Three checks run in a fixed order: the form's add right, then the division, then the
        ' family restriction. Each failure throws a ModelValidationException with its own message,
        ' so nothing is saved unless all three pass.
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            If SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Add") Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID) Then
                    ' The payment type is looked up by code on every create and replaces any value
                    ' the caller set. If no PaymentTypes row has that code, FirstOrDefault yields
                    ' Nothing and reading ID throws before the entity is added.
                    familyFeeEntry.PaymentTypeID = (From pt In Entities.PaymentTypes Where pt.Code = "05").FirstOrDefault.ID
                    ' The entry is stamped with this repository's UserID, which replaces any user
                    ' the caller set.
                    familyFeeEntry.UserID = UserID
                    Entities.AddObject("FamilyFeeEntries", familyFeeEntry)
                    SaveChanges()
                    ' The saved entry is read back through Find, so the caller gets it with Child,
                    ' Family, RateType, CareTime and Program loaded. Find also checks the view
                    ' right, so a user who may add but not view gets an exception after the row is
                    ' already saved.
                    Return Find(familyFeeEntry.ID)
                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to add data for this family.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Deletes a family fee entry record from the database
    ''' </summary>
    ''' <param name="familyFeeEntry">a family fee entry object to be deleted</param>
    ''' <returns>true if record was deleted, otherwise false</returns>
    Public Overrides Function Delete(ByVal familyFeeEntry As FamilyFeeEntry) As Boolean
        ' Only the delete right is checked before the reload. The division and family checks run
        ' afterwards, against the family of the stored row.
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            ' The record is reloaded by ID so that the tracked instance from this
            ' context is the one marked for deletion, not the detached object passed
            ' in, and its own family is the one checked below.
            Dim ffe = Find(familyFeeEntry.ID)
            ' When Find returns Nothing, which happens for a nonzero ID with no row, the method
            ' reports False without running the division or family checks.
            If ffe Is Nothing Then Return False
            SetFamilyDivisionID(ffe.FamilyID)
            If SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Delete") Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID) Then
                    Entities.DeleteObject(ffe)
                    ' ObjectContext.SaveChanges returns the number of objects written, and the
                    ' conversion to Boolean turns any nonzero count into True.
                    Return Entities.SaveChanges()
                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to delete data for this family.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to delete data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Creates a list containing all family fee entry records, optionally filtered by family
    ''' </summary>
    ''' <param name="familyID">criteria value for family ID</param>
    ''' <returns>filtered list of family fee entry records</returns>
    Public Function List(ByVal familyID As Integer?) As List(Of FamilyFeeEntry)
        ' This overload checks only the form's view right and applies no division or per-family
        ' restriction to the rows it returns.
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Include eager-loads the Family with its Division, the Child, RateType, CareTime and
            ' Program in the same query as the entries.
            Dim fs As IQueryable(Of FamilyFeeEntry) = Entities.FamilyFeeEntries.Include("Family").Include("Family.Division").Include("Child").Include("RateType").Include("CareTime").Include("Program")
            ' Only Nothing means "all families". Any value, 0 included, is matched exactly, unlike
            ' the search overload, where 0 drops the filter.
            If familyID.HasValue Then fs = fs.Where(Function(f) f.FamilyID = familyID)
            ' Rows are sorted by the family's primary last name, then first name, then the entry's
            ' start date and stop date, so each family's entries stay together in date order.
            fs = fs.OrderBy(Function(ln) ln.Family.PrimaryLastName).ThenBy(Function(fn) fn.Family.PrimaryFirstName).ThenBy(Function(s) s.StartDate).ThenBy(Function(sd) sd.StopDate)

            Return fs.ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Creates a list containing all family fee entry records matching search criteria
    ''' </summary>
    ''' <param name="familyID">criteria value for family ID</param>
    ''' <param name="childID">criteria value for child ID</param>
    ''' <param name="divisionID">criteria value for division ID</param>
    ''' <param name="programID">criteria value for program ID</param>
    ''' <param name="specialistID">criteria value for specialist ID</param>
    ''' <param name="startDate">criteria value compared with the family fee entry stop date</param>
    ''' <param name="stopDate">criteria value compared with the family fee entry start date</param>
    ''' <param name="previouslyBilled">criteria value for previously billed option (0=Not Billed,1=Previously Billed,2=Both)</param>
    ''' <returns>filtered list of family fee entry records</returns>
    Public Function List(ByVal familyID As Integer?, ByVal childID As Integer?, ByVal divisionID As Integer?, ByVal programID As Integer?, ByVal specialistID As Integer?, ByVal providerID As Integer?, ByVal startDate As Date?, ByVal stopDate As Date?, Optional previouslyBilled As Short = 2) As List(Of FamilyFeeEntry)
        ' The search overload checks only the view right. Every criterion that is supplied narrows
        ' the result further, because the Where calls combine with AND.
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Dim entries As IQueryable(Of FamilyFeeEntry) = Entities.FamilyFeeEntries.Include("Family").Include("Provider").Include("Family.Division").Include("Child").Include("RateType").Include("CareTime").Include("Program")
            ' Each ID criterion applies only when DefaultIfEmpty yields a value above 0, so
            ' Nothing, 0 or a negative ID leaves that criterion out.
            If DefaultIfEmpty(familyID, 0) > 0 Then entries = entries.Where(Function(f) f.FamilyID = familyID)
            If DefaultIfEmpty(childID, 0) > 0 Then entries = entries.Where(Function(c) c.ChildID = childID)
            If DefaultIfEmpty(divisionID, 0) > 0 Then entries = entries.Where(Function(d) d.Family.DivisionID = divisionID)
            If DefaultIfEmpty(programID, 0) > 0 Then entries = entries.Where(Function(p) p.ProgramID = programID)
            ' The specialist filter keeps an entry when its family has at least one
            ' FamilySpecialists row for that specialist. An entry is not repeated when its family
            ' has several specialists.
            If DefaultIfEmpty(specialistID, 0) > 0 Then entries = entries.Where(Function(fs) fs.Family.FamilySpecialists.Where(Function(s) s.SpecialistID = specialistID).FirstOrDefault IsNot Nothing)
            If DefaultIfEmpty(providerID, 0) > 0 Then entries = entries.Where(Function(p) p.ProviderID = providerID)
            ' The two date filters together keep entries that overlap the range. For example, an
            ' entry running from the 10th to the 20th is kept for a range of the 15th to the 25th
            ' (20 >= 15 and 10 <= 25), but not for the 21st to the 30th. Either end may be
            ' Nothing, which leaves the range open on that side.
            If startDate.HasValue Then entries = entries.Where(Function(ffe) ffe.StopDate >= startDate)
            If stopDate.HasValue Then entries = entries.Where(Function(ff) ff.StartDate <= stopDate)
            ' The sort order is the same as in the other List overload.
            entries = entries.OrderBy(Function(ln) ln.Family.PrimaryLastName).ThenBy(Function(fn) fn.Family.PrimaryFirstName).ThenBy(Function(s) s.StartDate).ThenBy(Function(sd) sd.StopDate)

            Return entries.ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Retrieves the requested family fee entry record and sets it for editing
    ''' </summary>
    ''' <param name="id">ID of the record to retrieve</param>
    ''' <returns>family fee entry for the requested ID</returns>
    Public Overrides Function Edit(ByVal id As Integer) As FamilyFeeEntry
        ' Edit needs the edit right here and the view right inside Find. It returns a blank entry
        ' for ID 0 and Nothing for an ID with no row.
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            Return Find(id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Creates a new family fee entry instance
    ''' </summary>
    ''' <returns>new family fee entry instance</returns>
    Public Overrides Function [New]() As FamilyFeeEntry
        ' Only the add right is checked, and nothing is saved. The division and family checks wait
        ' until Create.
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Return New FamilyFeeEntry
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Creates a new family fee entry instance
    ''' </summary>
    ''' <returns>new family fee entry instance</returns>
    Public Overloads Function [New](ByVal familyID As Integer) As FamilyFeeEntry
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            ' The family ID is preset but not verified; Create looks the family up only when the
            ' entry is saved.
            Return New FamilyFeeEntry With {.FamilyID = familyID}
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Updates a family fee entry record in the database
    ''' </summary>
    ''' <param name="familyFeeEntry">a family fee entry object to be updated</param>
    ''' <returns>family fee entry object for updated record</returns>
    Public Overrides Function Update(ByVal familyFeeEntry As FamilyFeeEntry) As FamilyFeeEntry
        ' Update uses the same order as Create: it sets the family's division first, then checks
        ' the edit right, the division and the family restriction.
        SetFamilyDivisionID(familyFeeEntry.FamilyID)
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            If SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Edit") Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID) Then
                    ' SaveChanges writes what the context already tracks, and familyFeeEntry is
                    ' not attached here. Its changes are saved only if it was loaded through this
                    ' same context, for example by Edit.
                    Entities.SaveChanges()
                    ' The entry is read back with its related records loaded; the read again
                    ' requires the view right.
                    Return Find(familyFeeEntry.ID)
                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to edit data for this family.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to edit data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Finds a specific family fee entry record
    ''' </summary>
    ''' <param name="id">ID of the record to find</param>
    ''' <returns>family fee entry with requested ID</returns>
    Public Overrides Function Find(ByVal id As Integer) As FamilyFeeEntry
        ' Create, Delete, Edit and Update all call Find, so each of them also depends on the view
        ' right.
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' ID 0 returns a new, unsaved entry without touching the database. Any other ID with
            ' no row yields Nothing from FirstOrDefault.
            If id = 0 Then Return New FamilyFeeEntry
            ' This query loads fewer related records than List does: it does not include
            ' Family.Division or Provider.
            Return Entities.FamilyFeeEntries.Include("Child").Include("Family").Include("RateType").Include("CareTime").Include("Program").Where(Function(s) s.ID = id).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Returns the current user's security rights for the Family Fee Entry form
    ''' </summary>
    ''' <param name="FamilyID">the ID of the selected family record</param>
    ''' <returns>Current user's rights for the Family Fee Entry form.</returns>
    ''' <seealso cref="SecurityRepository.FindObjectRights(String)"></seealso>
    Public Function ReturnSecurityRights(ByVal FamilyID As Integer?) As SecurityRight
        ' The rights are fetched fresh on every call instead of reusing the Rights field set in
        ' the constructor.
        Dim securityRights As SecurityRight

        ' The literal matches ObjectName from the constructor.
        securityRights = SecurityRepository.FindObjectRights("FamilyFeeEntryForm")

        'set UserFamilyID variable in case there is no explicit record in the current calculated options
        UserFamilyID = FamilyID

        'get user's rights for the selected family based on explicit user data restriction records
        If FamilyID Then
            ' These four checks run only when FamilyID converts to True, so Nothing or 0 skips
            ' them and returns the form-level rights unchanged. The UserFamilyID assigned just
            ' above stays set and is read by later Create, Update and Delete checks.
            Dim canView = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 0, UserFamilyID)
            Dim canAdd = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID)
            Dim canEdit = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID)
            Dim canDelete = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID)

            ' The And keeps a right only when both the form and the family allow it. For example,
            ' a form CanEdit of True with a family edit check of False gives CanEdit False. A
            ' family check can never grant a right the form lacks.
            securityRights.CanView = securityRights.CanView And canView
            securityRights.CanAdd = securityRights.CanAdd And canAdd
            securityRights.CanEdit = securityRights.CanEdit And canEdit
            securityRights.CanDelete = securityRights.CanDelete And canDelete
        End If

        Return securityRights
    End Function

    ''' <summary>
    ''' SetFamilyDivisionID fills in the instance state that the division and family checks in
    ''' Create, Update and Delete read.
    ''' </summary>
    Private Sub SetFamilyDivisionID(ByVal familyID As Integer)
        ' Set the FamilyDivisionID internal variable so that we can use it to validate that the current user belongs to that division.
        Dim family = (From f In Entities.Families Where f.ID = familyID).FirstOrDefault
        ' When no family row matches, neither field is changed.
        If family IsNot Nothing Then
            ' familyDivisionID and UserFamilyID outlive this call and are read by the
            ' SecurityValidations checks that follow.
            familyDivisionID = family.DivisionID
            UserFamilyID = familyID
        End If
    End Sub

    ''' <summary>
    ''' ValidateDivision asks a stored procedure whether the current user may act on everything the
    ''' criteria select. It checks no form rights itself; Calculate, Calculate_MOT, Clear and Submit
    ''' do that before calling it.
    ''' </summary>
    Public Function ValidateDivision(ByVal familyID As Integer?, ByVal childID As Integer?, ByVal divisionID As Integer?, ByVal programID As Integer?, ByVal specialistID As Integer?, ByVal providerID As Integer?, ByVal startDate As Date?, ByVal stopDate As Date?, ByVal validationType As String, ByVal action As String, Optional ByVal previouslyBilled As Short = 2) As Boolean
        ' Set up the parameters for the stored procedure
        Dim Params As New List(Of SqlClient.SqlParameter)
        ' The criteria go out under the same @cri names the batch procedures use. The user ID
        ' comes from this repository, not from the caller.
        Params.Add(New SqlClient.SqlParameter("@criFamilyID", familyID))
        Params.Add(New SqlClient.SqlParameter("@criChildID", childID))
        Params.Add(New SqlClient.SqlParameter("@criDivisionID", divisionID))
        Params.Add(New SqlClient.SqlParameter("@criProgramID", programID))
        Params.Add(New SqlClient.SqlParameter("@criSpecialistID", specialistID))
        Params.Add(New SqlClient.SqlParameter("@criStartDate", startDate))
        Params.Add(New SqlClient.SqlParameter("@criStopDate", stopDate))
        Params.Add(New SqlClient.SqlParameter("@criUserID", UserID))
        Params.Add(New SqlClient.SqlParameter("@criProviderID", providerID))
        Params.Add(New SqlClient.SqlParameter("@criPreviouslyBilled", previouslyBilled))
        ' validationType and action pass through DefaultIfEmpty with "Schedule" and "Add" as
        ' fallbacks. Calculate sends Schedule/Add, Clear sends Fee/Delete and Submit sends
        ' Fee/Add.
        Params.Add(New SqlClient.SqlParameter("@criScheduleOrFee", DefaultIfEmpty(validationType, "Schedule")))
        Params.Add(New SqlClient.SqlParameter("@criAction", DefaultIfEmpty(action, "Add")))

        Dim db As New DatabaseUtilities(DirectCast(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))
        Dim i As Integer = db.ExecuteProcedure("sfrmFamilyFeeEntry_ValidateDivision", True, Params.ToArray)

        ' Only a result of exactly 1 means permitted. Any other value, including 0, is a refusal,
        ' which the callers turn into a ModelValidationException.
        If i = 1 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' FamilyList returns per-family summary rows from the FamilyFeeEntry_FamilyList function
    ''' import, with the last argument fixed at False. The projected-fee methods read Total from the
    ''' first row it returns.
    ''' </summary>
    Public Function FamilyList(ByVal famID As Integer?, ByVal childID As Integer?, ByVal divisionID As Integer?, ByVal programID As Integer?, ByVal specialistID As Integer?, ByVal providerID As Integer?, ByVal startDate As Date?, ByVal stopDate As Date?, Optional ByVal previouslyBilled As Short = 2) As List(Of FamilyFeeEntry_Families)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.FamilyFeeEntry_FamilyList(famID, childID, divisionID, programID, specialistID, providerID, startDate, stopDate, previouslyBilled, False).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function Calculate(ByVal familyID As Integer?, ByVal childID As Integer?, ByVal divisionID As Integer?, ByVal programID As Integer?, ByVal specialistID As Integer?, ByVal providerID As Integer?, ByVal startDate As Date?, ByVal stopDate As Date?, Optional previouslyBilled As Short = 2) As Boolean
        ' Calculate needs the edit right and then passes division validation as a Schedule/Add
        ' check before spCalc runs.
        If SecurityValidations.HasEditRights(CannotViewMessage, 0) Then
            If ValidateDivision(familyID, childID, divisionID, programID, specialistID, providerID, startDate, stopDate, "Schedule", "Add") Then
                Dim Params As New List(Of SqlClient.SqlParameter)
                Params.Add(New SqlClient.SqlParameter("@criFamilyID", familyID))
                Params.Add(New SqlClient.SqlParameter("@criChildID", childID))
                Params.Add(New SqlClient.SqlParameter("@criDivisionID", divisionID))
                Params.Add(New SqlClient.SqlParameter("@criProgramID", programID))
                Params.Add(New SqlClient.SqlParameter("@criSpecialistID", specialistID))
                Params.Add(New SqlClient.SqlParameter("@criStartDate", startDate))
                Params.Add(New SqlClient.SqlParameter("@criStopDate", stopDate))
                ' Here @criOption is 3 and attendance is not used. In the same place,
                ' CalculateProjectedFees_9600 sends option 5.
                Params.Add(New SqlClient.SqlParameter("@criOption", 3))
                Params.Add(New SqlClient.SqlParameter("@criUserID", UserID))
                Params.Add(New SqlClient.SqlParameter("@criProviderID", providerID))
                Params.Add(New SqlClient.SqlParameter("@criUseAttendance", False))
                Params.Add(New SqlClient.SqlParameter("@criPreviouslyBilled", previouslyBilled))

                Dim db As New DatabaseUtilities(DirectCast(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))
                ' The procedure's result is returned as the Boolean, so under VB's conversion any
                ' nonzero numeric result reads as True.
                Return db.ExecuteProcedure("spCalc", False, 2500, Params.ToArray)
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function Calculate_MOT(ByVal familyID As Integer?, ByVal childID As Integer?, ByVal divisionID As Integer?, ByVal programID As Integer?, ByVal specialistID As Integer?, ByVal providerID As Integer?, ByVal startDate As Date?, ByVal stopDate As Date?) As Boolean
        ' Calculate_MOT runs the same rights and division checks as Calculate and sends the same
        ' parameters, minus @criPreviouslyBilled, to spCalc_MOT.
        If SecurityValidations.HasEditRights(CannotViewMessage, 0) Then
            If ValidateDivision(familyID, childID, divisionID, programID, specialistID, providerID, startDate, stopDate, "Schedule", "Add") Then
                Dim Params As New List(Of SqlClient.SqlParameter)
                Params.Add(New SqlClient.SqlParameter("@criFamilyID", familyID))
                Params.Add(New SqlClient.SqlParameter("@criChildID", childID))
                Params.Add(New SqlClient.SqlParameter("@criDivisionID", divisionID))
                Params.Add(New SqlClient.SqlParameter("@criProgramID", programID))
                Params.Add(New SqlClient.SqlParameter("@criSpecialistID", specialistID))
                Params.Add(New SqlClient.SqlParameter("@criStartDate", startDate))
                Params.Add(New SqlClient.SqlParameter("@criStopDate", stopDate))
                Params.Add(New SqlClient.SqlParameter("@criOption", 3))
                Params.Add(New SqlClient.SqlParameter("@criUserID", UserID))
                Params.Add(New SqlClient.SqlParameter("@criProviderID", providerID))
                Params.Add(New SqlClient.SqlParameter("@criUseAttendance", False))

                Dim db As New DatabaseUtilities(DirectCast(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))
                Return db.ExecuteProcedure("spCalc_MOT", False, 2500, Params.ToArray)
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function Clear(ByVal familyID As Integer?, ByVal childID As Integer?, ByVal divisionID As Integer?, ByVal programID As Integer?, ByVal specialistID As Integer?, ByVal providerID As Integer?, ByVal startDate As Date?, ByVal stopDate As Date?, Optional previouslyBilled As Short = 2) As Boolean
        ' Clear needs the delete right and then a division validation of type Fee with action
        ' Delete.
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            If ValidateDivision(familyID, childID, divisionID, programID, specialistID, providerID, startDate, stopDate, "Fee", "Delete") Then
                Dim Params As New List(Of SqlClient.SqlParameter)
                Params.Add(New SqlClient.SqlParameter("@criFamilyID", familyID))
                Params.Add(New SqlClient.SqlParameter("@criChildID", childID))
                Params.Add(New SqlClient.SqlParameter("@criDivisionID", divisionID))
                Params.Add(New SqlClient.SqlParameter("@criProgramID", programID))
                Params.Add(New SqlClient.SqlParameter("@criSpecialistID", specialistID))
                Params.Add(New SqlClient.SqlParameter("@criStartDate", startDate))
                Params.Add(New SqlClient.SqlParameter("@criStopDate", stopDate))
                Params.Add(New SqlClient.SqlParameter("@criUserID", UserID))
                Params.Add(New SqlClient.SqlParameter("@criProviderID", providerID))
                Params.Add(New SqlClient.SqlParameter("@criPreviouslyBilled", previouslyBilled))

                Dim db As New DatabaseUtilities(DirectCast(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))
                ' Success means the clearing procedure returned 0; any other value gives False.
                Return db.ExecuteProcedure("sfrmFamilyFeeEntry_Clear", Params.ToArray) = 0
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to delete data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function CheckDuplicate(ByVal familyID As Integer?, ByVal childID As Integer?, ByVal divisionID As Integer?, ByVal programID As Integer?, ByVal specialistID As Integer?, ByVal providerID As Integer?, ByVal startDate As Date?, ByVal stopDate As Date?, Optional previouslyBilled As Short = 2) As String
        ' CheckDuplicate runs no rights or division check. It sends the same criteria as Submit,
        ' so it can be called before submitting.
        Dim Params As New List(Of SqlClient.SqlParameter)
        Params.Add(New SqlClient.SqlParameter("@criFamilyID", familyID))
        Params.Add(New SqlClient.SqlParameter("@criChildID", childID))
        Params.Add(New SqlClient.SqlParameter("@criDivisionID", divisionID))
        Params.Add(New SqlClient.SqlParameter("@criProgramID", programID))
        Params.Add(New SqlClient.SqlParameter("@criSpecialistID", specialistID))
        Params.Add(New SqlClient.SqlParameter("@criStartDate", startDate))
        Params.Add(New SqlClient.SqlParameter("@criStopDate", stopDate))
        Params.Add(New SqlClient.SqlParameter("@criUserID", UserID))
        Params.Add(New SqlClient.SqlParameter("@criProviderID", providerID))
        Params.Add(New SqlClient.SqlParameter("@criPreviouslyBilled", previouslyBilled))

        Dim db As New DatabaseUtilities(DirectCast(CAREDataRepository.Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))
        ' The procedure's result is read into a Byte and treated as bit flags.
        Dim duplicatesResults As Byte = db.ExecuteProcedureReturnField("sfrmFamilyFeeEntry_DuplicateSubmission", Params.ToArray)

        Dim DuplicateTXT As String = ""
        ' A result of 0 returns no text. Bit 1 adds the queue line and bit 2 adds the history
        ' line. For example, 3 gives both lines, then a blank line and the report prompt, while 2
        ' gives only the history line and the prompt. The <br /> tags mean the text is meant for
        ' HTML display.
        If duplicatesResults > 0 Then
            If (duplicatesResults And 1) <> 0 Then
                DuplicateTXT = "Duplicate fees exist in the Family Fee Queue for the date range and one or more of the families displayed.<br />"
            End If
            If (duplicatesResults And 2) <> 0 Then
                DuplicateTXT &= "Duplicate fees exist in the Family Fee History for the date range and one or more of the families displayed.<br />"
            End If
            DuplicateTXT &= "<br />Press OK to view a report of duplicate fees."
        End If

        Return DuplicateTXT
    End Function

    Public Function Submit(ByVal familyID As Integer?, ByVal childID As Integer?, ByVal divisionID As Integer?, ByVal programID As Integer?, ByVal specialistID As Integer?, ByVal providerID As Integer?, ByVal startDate As Date?, ByVal stopDate As Date?, Optional ByVal previouslyBilled As Short = 2) As Boolean
        ' Submission is governed by the FamilyFeeQueueForm's add right, not by this form's Rights.
        ' Division validation then runs as Fee/Add with the caller's previouslyBilled value.
        Dim FamilyFeeQueueFormRights = SecurityRepository.FindObjectRights("FamilyFeeQueueForm")
        If FamilyFeeQueueFormRights.CanAdd Then
            ' Does this user have access to add for this family fee entry's division

            If ValidateDivision(familyID, childID, divisionID, programID, specialistID, providerID, startDate, stopDate, "Fee", "Add", previouslyBilled) Then
                Dim Params As New List(Of SqlClient.SqlParameter)
                Params.Add(New SqlClient.SqlParameter("@criFamilyID", familyID))
                Params.Add(New SqlClient.SqlParameter("@criChildID", childID))
                Params.Add(New SqlClient.SqlParameter("@criDivisionID", divisionID))
                Params.Add(New SqlClient.SqlParameter("@criProgramID", programID))
                Params.Add(New SqlClient.SqlParameter("@criSpecialistID", specialistID))
                Params.Add(New SqlClient.SqlParameter("@criStartDate", startDate))
                Params.Add(New SqlClient.SqlParameter("@criStopDate", stopDate))
                Params.Add(New SqlClient.SqlParameter("@criUserID", UserID))
                Params.Add(New SqlClient.SqlParameter("@criProviderID", providerID))
                Params.Add(New SqlClient.SqlParameter("@criPreviouslyBilled", previouslyBilled))

                Dim db As New DatabaseUtilities(DirectCast(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))
                ' The submitting procedure counts as successful only when it returns 0.
                Return db.ExecuteProcedure("spAR_InsertFee", Params.ToArray) = 0
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException("You do not have rights for fee submission.")
        End If
    End Function

    Public Function FamilyName(ByVal familyID As Integer?) As String
        Dim family As Family
        ' A Nothing ID compared with > 0 yields Nothing, which If treats as False, so Nothing and
        ' non-positive IDs return an empty name. A found family gives the first and last name
        ' joined by one space.
        If familyID > 0 Then
            family = (From s In Entities.Families Where s.ID = familyID).FirstOrDefault
            If family IsNot Nothing Then
                Return family.PrimaryFirstName & " " & family.PrimaryLastName
            Else
                Return ""
            End If
        Else
            Return ""
        End If
    End Function

    Public Function ProviderName(ByVal providerID As Integer?) As String
        Dim provider As Provider
        ' The provider lookup follows the same rules as FamilyName: Nothing or a non-positive ID,
        ' or no matching row, gives an empty name.
        If providerID > 0 Then
            provider = (From p In Entities.Providers Where p.ID = providerID).FirstOrDefault
            If provider IsNot Nothing Then
                Return provider.Name
            Else
                Return ""
            End If
        Else
            Return ""
        End If
    End Function

    Public Sub CalculateProjectedFees_9600(ByVal FamilyID As Integer, ByVal EffectiveDate As Date?)
        ' EffectiveDate must have a value, or .Value throws InvalidOperationException. An
        ' effective date on the 20th of a 31-day month gives a StartDate of the 1st and an EndDate
        ' of the 31st. The stop date sent is EndDate moved 12 months on, so the run covers the
        ' effective month through the same month a year later.
        Dim StartDate As Date = New Date(EffectiveDate.Value.Year, EffectiveDate.Value.Month, 1)
        Dim EndDate As Date = StartDate.AddMonths(1).AddDays(-1)

        Dim db As New DatabaseUtilities(DirectCast(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))

        ' The EnableMOTCalculation system option chooses the path. A value of 1 goes through
        ' Calculate_MOT, which runs the rights and division checks. Otherwise spCalc is called
        ' directly, with no such checks in this method.
        If DefaultIfEmpty(db.GetSystemOption("EnableMOTCalculation"), 0) = 1 Then
            Calculate_MOT(FamilyID, 0, 0, 0, 0, 0, StartDate, EndDate.AddMonths(12))
        Else
            Dim Params As New List(Of SqlClient.SqlParameter)
            Params.Add(New SqlClient.SqlParameter("@criFamilyID", FamilyID))
            Params.Add(New SqlClient.SqlParameter("@criChildID", 0))
            Params.Add(New SqlClient.SqlParameter("@criDivisionID", 0))
            Params.Add(New SqlClient.SqlParameter("@criProgramID", 0))
            Params.Add(New SqlClient.SqlParameter("@criSpecialistID", 0))
            Params.Add(New SqlClient.SqlParameter("@criStartDate", StartDate))
            Params.Add(New SqlClient.SqlParameter("@criStopDate", EndDate.AddMonths(12)))
            ' Option 5 is the only difference between this parameter list and the one in
            ' CalculateProjectedFees_noa.
            Params.Add(New SqlClient.SqlParameter("@criOption", 5))
            Params.Add(New SqlClient.SqlParameter("@criUserID", UserID))
            Params.Add(New SqlClient.SqlParameter("@criProviderID", 0))
            Params.Add(New SqlClient.SqlParameter("@criUseAttendance", False))
            Params.Add(New SqlClient.SqlParameter("@criPreviouslyBilled", 2))

            db = New DatabaseUtilities(DirectCast(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))
            db.ExecuteProcedure("spCalc", False, 2500, Params.ToArray)
        End If
    End Sub

    Public Sub CalculateProjectedFees_noa(ByVal FamilyID As Integer, ByVal EffectiveDate As Date?)
        ' CalculateProjectedFees_noa builds the same month window and follows the same
        ' system-option branch as CalculateProjectedFees_9600, except that spCalc gets option 3
        ' here.
        Dim StartDate As Date = New Date(EffectiveDate.Value.Year, EffectiveDate.Value.Month, 1)
        Dim EndDate As Date = StartDate.AddMonths(1).AddDays(-1)

        Dim db As New DatabaseUtilities(DirectCast(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))

        If DefaultIfEmpty(db.GetSystemOption("EnableMOTCalculation"), 0) = 1 Then
            Calculate_MOT(FamilyID, 0, 0, 0, 0, 0, StartDate, EndDate.AddMonths(12))
        Else
            Dim Params As New List(Of SqlClient.SqlParameter)
            Params.Add(New SqlClient.SqlParameter("@criFamilyID", FamilyID))
            Params.Add(New SqlClient.SqlParameter("@criChildID", 0))
            Params.Add(New SqlClient.SqlParameter("@criDivisionID", 0))
            Params.Add(New SqlClient.SqlParameter("@criProgramID", 0))
            Params.Add(New SqlClient.SqlParameter("@criSpecialistID", 0))
            Params.Add(New SqlClient.SqlParameter("@criStartDate", StartDate))
            Params.Add(New SqlClient.SqlParameter("@criStopDate", EndDate.AddMonths(12)))
            Params.Add(New SqlClient.SqlParameter("@criOption", 3))
            Params.Add(New SqlClient.SqlParameter("@criUserID", UserID))
            Params.Add(New SqlClient.SqlParameter("@criProviderID", 0))
            Params.Add(New SqlClient.SqlParameter("@criUseAttendance", False))
            Params.Add(New SqlClient.SqlParameter("@criPreviouslyBilled", 2))

            db = New DatabaseUtilities(DirectCast(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))
            db.ExecuteProcedure("spCalc", False, 2500, Params.ToArray)
        End If
    End Sub

    Public Function ProjectedFees_9600(ByVal FamilyID As Integer) As List(Of Dictionary(Of String, String))
        ' Both dictionaries are added to the list before any other work, so the returned list
        ' always has two elements.
        Dim Block1 As New Dictionary(Of String, String)
        Dim Block2 As New Dictionary(Of String, String)
        Dim ProjectedFees As New List(Of Dictionary(Of String, String))
        ProjectedFees.Add(Block1)
        ProjectedFees.Add(Block2)

        ' The FamilyRepository field is created on the first projected-fee call and then reused by
        ' both projection methods on this instance.
        If Me.FamilyRepository Is Nothing Then
            Me.FamilyRepository = Me.CAREDataRepository.FamilyRepository(0)
        End If

        ' The family is looked up before Calculate. A missing family skips the monthly loop, but
        ' the calculation still runs.
        Dim CurrentFamily As Family = FamilyRepository.Find(FamilyID)

        Dim count As Integer = 0
        ' StartDate is the first of the current month by the system clock, and StopDate is the
        ' last day of that month. Calculate covers from StartDate to StopDate moved 12 months on,
        ' which is 13 calendar months, while the loop reads 12. Calculate is outside any Try, so
        ' its rights and division exceptions reach the caller.
        Dim StartDate As Date = New Date(Today.Year, Today.Month, 1)
        Dim StopDate As Date = StartDate.AddMonths(1).AddDays(-1)
        Calculate(FamilyID, 0, 0, 0, 0, 0, StartDate, StopDate.AddMonths(12))

        If CurrentFamily IsNot Nothing Then
            ' count runs from 0 to 11, so rowStartDate is the first of each of the 12 months
            ' starting with the current one.
            While count <> 12
                Dim rowStartDate As Date = StartDate.AddMonths(count)
                Dim rowEndDate As Date = StopDate.AddMonths(count)
                ' MonthName gives the month's name. Twelve consecutive months give twelve distinct
                ' names.
                Dim monthIndex As String = MonthName(rowStartDate.Month)
                Try
                    ' Only the family and the row's dates restrict the lookup: division is 0, the
                    ' other criteria are Nothing, and previously-billed is 2.
                    Dim FamilyFees As List(Of FamilyFeeEntry_Families) = FamilyList(FamilyID, Nothing, 0, Nothing, Nothing, Nothing, rowStartDate, rowEndDate, 2)
                    Dim FeesAmount As Nullable(Of Decimal)
                    If FamilyFees.Count > 0 Then
                        ' The month's amount is the Total of the first summary row, or 0 when
                        ' FamilyList returns no rows.
                        FeesAmount = FamilyFees.Item(0).Total
                    Else
                        FeesAmount = 0
                    End If
                Catch ex As Exception
                End Try
                ' Any exception from one month's lookup is swallowed inside the Try, and the loop
                ' moves on to the next month.
                count += 1
            End While
        End If

        Return ProjectedFees
    End Function

    Public Function ProjectedFees(ByVal FamilyID As Integer) As Dictionary(Of String, String)
        ' ProjectedFees returns one dictionary keyed by month name, holding each month's fee total
        ' as text, for the 12 months starting this month.
        Dim Block1 As New Dictionary(Of String, String)

        If Me.FamilyRepository Is Nothing Then
            Me.FamilyRepository = Me.CAREDataRepository.FamilyRepository(0)
        End If

        ' As in ProjectedFees_9600, a missing family leaves the dictionary empty even though
        ' Calculate has already run.
        Dim CurrentFamily As Family = FamilyRepository.Find(FamilyID)

        Dim count As Integer = 0
        Dim StartDate As Date = New Date(Today.Year, Today.Month, 1)
        Dim StopDate As Date = StartDate.AddMonths(1).AddDays(-1)
        Calculate(FamilyID, 0, 0, 0, 0, 0, StartDate, StopDate.AddMonths(12))

        If CurrentFamily IsNot Nothing Then
            While count <> 12
                Dim rowStartDate As Date = StartDate.AddMonths(count)
                Dim rowEndDate As Date = StopDate.AddMonths(count)
                Dim monthIndex As String = MonthName(rowStartDate.Month)
                Try
                    Dim FamilyFees As List(Of FamilyFeeEntry_Families) = FamilyList(FamilyID, Nothing, 0, Nothing, Nothing, Nothing, rowStartDate, rowEndDate, 2)
                    Dim FeesAmount As Nullable(Of Decimal)
                    If FamilyFees.Count > 0 Then
                        FeesAmount = FamilyFees.Item(0).Total
                    Else
                        FeesAmount = 0
                    End If
                    ' The Add is inside the Try, so a month whose lookup throws is simply absent
                    ' from the result. The Decimal? amount is converted implicitly to the
                    ' dictionary's String value.
                    Block1.Add(monthIndex, FeesAmount)
                Catch ex As Exception
                End Try
                count += 1
            End While
        End If

        ' The result holds at most 12 entries, one per month that succeeded.
        Return Block1
    End Function
End Class
