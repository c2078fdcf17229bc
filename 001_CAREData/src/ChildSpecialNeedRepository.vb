' Guards adding, reading, editing and deleting a child's special-need records behind layered
' permission checks, and keeps the child's special-needs status in step through database routines.
' The constructor combines the form's object rights with division rights for the child's family
' and with user data-restriction rights, then registers three validators. Each write method
' repeats those checks against the record's own child, runs custom-property and special-need
' validation, saves, and reloads the record through Find. After adds and deletes, a database
' routine sets the special-needs checkboxes, depending on a system option and on whether the child
' still has special needs.
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.Entity.Core.Objects
Imports CAREData.ModelValidation
Public Class ChildSpecialNeedRepository
    Inherits SecureRecordRepository(Of ChildSpecialNeed)

    ''' <summary>
    ''' Created with this repository so its rules can query the same context, and run in Create and
    ''' Update after the custom-property checks.
    ''' </summary>
    Public ChildSpecialNeedValidations As ChildSpecialNeedValidator

    ''' <summary>
    ''' The optional childID only narrows rights; with the default 0 no child is found, so only the
    ''' object rights and any data restriction on UserFamilyID apply.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String, Optional childID As Integer = 0)
        MyBase.New(EntityData, Username)
        ObjectName = "Child_subSpecialNeedsForm"
        CannotAddMessage = "You do not have permission to add a new child special need record."
        CannotDeleteMessage = "You do not have permission to delete child special need records."
        CannotEditMessage = "You do not have permission to edit child special need records."
        CannotViewMessage = "You do not have permission to view child special need records."
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ' The validator is built before the object rights are looked up below, so the final
        ' combined rights are pushed into it once every restriction has been applied.
        SecurityValidations = New SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        CustomPropertiesValidations = New CustomPropertiesValidator(CAREDataRepository, ObjectName, "")
        ChildSpecialNeedValidations = New ChildSpecialNeedValidator(Me)
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        SetFamilyDivisionID(childID)
        ' familyDivisionID stays 0 when no child matched, which skips the division checks;
        ' otherwise each right survives only if both the object and the division grant it.
        If familyDivisionID <> 0 Then
            Rights.CanView = Rights.CanView And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "View")
            Rights.CanAdd = Rights.CanAdd And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Add")
            Rights.CanEdit = Rights.CanEdit And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Edit")
            Rights.CanDelete = Rights.CanDelete And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Delete")
        End If

        ' User Data Restriction Rights
        If UserFamilyID <> 0 Then
            Dim viewRight, addRight, editRight, deleteRight As Boolean
            viewRight = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 0, UserFamilyID)
            addRight = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID)
            editRight = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID)
            deleteRight = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID)
            Rights.CanView = Rights.CanView And viewRight
            Rights.CanAdd = Rights.CanAdd And addRight
            Rights.CanEdit = Rights.CanEdit And editRight
            Rights.CanDelete = Rights.CanDelete And deleteRight
            ' If any restrictions exist, inform user
            If viewRight = Nothing Or addRight = Nothing Or editRight = Nothing Or deleteRight = Nothing Then
                SecurityValidations.ErrorSummary = "Security rights for this form have not been granted."
            End If
        End If
        ' Rights is final only at this point, after both narrowing steps.
        SecurityValidations.SecurityRights = Rights

        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
        Validators.Add(ChildSpecialNeedValidations)
    End Sub

    Public Overrides Function Create(record As ChildSpecialNeed) As ChildSpecialNeed
        ' The system option is read before any permission check, so the lookup happens even when
        ' the add is later refused.
        Dim DB As New DatabaseUtilities(CType(Entities.Connection, EntityConnection))
        Dim SetSpecialNeedCheckboxesOnEveryAdd As Boolean = CBool(DB.GetSystemOption("SetSpecialNeedsRMRCheckBoxes"))
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            ' Rights are checked against the record's own child rather than the child given to the
            ' constructor, so a record for another family's child is judged by that family's
            ' division.
            If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(record.ChildID), "Add") Then
                If (SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID)) Then
                    If CustomPropertiesValidations.Validate(record) Then
                        If ChildSpecialNeedValidations.Validate(record) Then
                            Dim ChildHasSpecialNeeds As Boolean
                            Entities.ChildSpecialNeeds.AddObject(record)

                            'Critical these actions remain in this order or there will be an error setting one of the records!
                            SaveChanges()
                            ChildHasSpecialNeeds = HasSpecialNeeds(record.ChildID)
                            ' With the option on, the checkboxes are set on every add; with it
                            ' off, they are set only when HasSpecialNeeds reports False after the
                            ' save.
                            If SetSpecialNeedCheckboxesOnEveryAdd Then SetSpecialNeeds(record.ChildID) Else If ChildHasSpecialNeeds = Nothing Then SetSpecialNeeds(record.ChildID)
                            ' Returns a fresh copy with the SpecialNeed and Child navigation
                            ' properties loaded.
                            Return Find(record.ID)
                        Else
                            Throw New ModelValidationException("There was a problem trying to add the special need.  Please review the errors below:")
                        End If
                    Else
                        Throw New ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                    End If
                Else
                    Throw New ModelValidationException("You do not have permission to add this family.")
                End If
            Else
                Throw New ModelValidationException("You do not have permission to add data for families outside of your division.")
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete(record As ChildSpecialNeed) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(record.ChildID), "Delete") Then
                If (SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID)) Then
                    ' DeleteObject needs the record to be tracked by this context, as records
                    ' returned by Find or Edit are.
                    Entities.DeleteObject(record)
                    SaveChanges()
                    'only update status field if all special needs have been deleted, otherwise coming in to remove one special need
                    'if child has multiple special needs, this field is set to back to 'no'
                    If HasSpecialNeeds(record.ChildID) = Nothing Then SetSpecialNeeds(record.ChildID)
                    Return True
                Else
                    Throw New ModelValidationException("You do not have permission to delete this family.")
                End If
            Else
                Throw New ModelValidationException("You do not have permission to delete data for families outside of your division.")
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Only object view rights are checked here, not division or data-restriction rights; the
    ''' result is newest start date first, or an empty list when the child has none.
    ''' </summary>
    Public Function List(childID As Integer) As List(Of ChildSpecialNeed)
        Dim ListValue As List(Of ChildSpecialNeed)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ListValue = Entities.ChildSpecialNeeds.Include("SpecialNeed").Where(Function(specialNeed) specialNeed.ChildID = childID).Select(Function(specialNeed) specialNeed).OrderByDescending(Function(specialNeed) specialNeed.StartDate).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return ListValue
    End Function

    Public Overrides Function [New]() As ChildSpecialNeed
        Dim NewCS As ChildSpecialNeed
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            NewCS = New ChildSpecialNeed
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return NewCS
    End Function

    Public Overrides Function Edit(id As Integer) As ChildSpecialNeed
        ' Loads the record for editing through Find, which also requires view rights.
        If SecurityValidations.HasEditRights(CannotAddMessage, 0) Then
            Return Find(id)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overloads Function [New](ChildID As Integer) As ChildSpecialNeed
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            ' Pre-fills ChildID so later division checks and status updates resolve to the right
            ' child.
            Return New ChildSpecialNeed With {.ChildID = ChildID}
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Update(record As ChildSpecialNeed) As ChildSpecialNeed
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(record.ChildID), "Edit") Then
                If (SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID)) Then
                    If CustomPropertiesValidations.Validate(record) Then
                        If ChildSpecialNeedValidations.Validate(record) Then
                            ' SaveChanges writes whatever changes the context already tracks, so
                            ' the record should come from Find or Edit rather than being a
                            ' detached copy.
                            SaveChanges()
                            Return Find(record.ID)
                        Else
                            Throw New ModelValidationException("There was a problem trying to add the eligibility.  Please review the errors below:")
                        End If
                    Else
                        Throw New ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                    End If
                Else
                    Throw New ModelValidationException("You do not have permission to edit data for this family.")
                End If
            Else
                Throw New ModelValidationException("You do not have permission to edit data for families outside of your division.")
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Find(id As Integer) As ChildSpecialNeed
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Returns Nothing when no record has this ID.
            Return Entities.ChildSpecialNeeds.Include("SpecialNeed").Include("Child").Where(Function(specialNeed) specialNeed.ID = id).Select(Function(specialNeed) specialNeed).FirstOrDefault
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function SpecialNeedsIDFromCode(Code As String) As Byte
        ' An unmatched code yields the default of the ID type, which is then converted to Byte.
        Return CByte(Entities.SpecialNeeds.Where(Function(e) e.Code = Code).Select(Function(e) e.ID).FirstOrDefault)
    End Function

    ''' <summary>
    ''' Returns 0 when the child does not exist, and that 0 is what the division check then
    ''' receives.
    ''' </summary>
    Private Function GetFamilyDivisionID(childID As Integer) As Integer
        Dim c = Entities.Children.Include("Family").Where(Function(c1) c1.ID = childID).FirstOrDefault
        If Not c Is Nothing Then
            Return c.Family.DivisionID
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Leaves familyDivisionID and UserFamilyID untouched when the child is not found, which is how
    ''' a childID of 0 disables the child-specific checks.
    ''' </summary>
    Private Sub SetFamilyDivisionID(childID As Integer)
        Dim c = Entities.Children.Include("Family").Where(Function(c1) c1.ID = childID).FirstOrDefault
        If Not c Is Nothing Then
            familyDivisionID = c.Family.DivisionID
            UserFamilyID = c.FamilyID
        End If
    End Sub

    Public Function RequireChildSpecialNeed(childId As Integer) As Integer
        'checks to ensure child has no special needs before automatically requiring entry
        Dim bIsRequired As Integer = 0
        ' Any existing record, current or not, makes the result 0; for example, a child with one
        ' past special need is never required to enter another.
        If Entities.ChildSpecialNeeds.Where(Function(r) r.ChildID = childId).FirstOrDefault Is Nothing Then
            Dim DB As New DatabaseUtilities(CType(Entities.Connection, EntityConnection))
            ' Only consulted for a child with no records, so the option value is returned as is.
            bIsRequired = CInt(DB.GetSystemOption("RequireChildSpecialNeed"))
        End If
        Return bIsRequired
    End Function

    Public Sub SetSpecialNeeds(ChildID As Integer)
        ' Delegates to a database routine through the context, which works on saved data and so
        ' must follow SaveChanges.
        Entities.SetSpecialNeedsRMRCheckBoxes(ChildID)
    End Sub

    Public Function HasSpecialNeeds(ChildID As Integer) As Boolean
        ' Reads the first row of the database function's nullable result; Create and Delete call
        ' this only after saving.
        Return Entities.ChildHasSpecialNeeds(ChildID).FirstOrDefault.Value
    End Function

    Public Function DateRangeOverlap(ChildID As Integer, StartDate As DateTime?, StopDate As DateTime?, ID As Integer, SpecialNeedID As Integer) As Boolean
        ' True only when the database validation returns exactly 1; the record's own ID is passed,
        ' presumably so an edited record is not compared with itself.
        Return Entities.Child_ValidateSpecialNeedDates(ChildID, StartDate, StopDate, ID, SpecialNeedID).FirstOrDefault.Value = 1
    End Function
End Class
