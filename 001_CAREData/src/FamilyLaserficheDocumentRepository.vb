' Guards creating, reading, updating, deleting and listing family document records by running
' security checks before it touches the entity context. The constructor sets up the form's object
' rights. It narrows them by the data restriction rights for the family passed in, and registers
' the security, custom-property and document validators. Each public operation first asks
' SecurityValidations for the broad right, then checks the family's division and per-family
' restriction, and only then queries or saves; any failed check throws ModelValidationException.
' Create and Update also run FamilyLaserficheDocumentValidator and return the saved record through
' Find, so its view checks apply on the way out.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.ModelValidationException
Imports CAREData.ModelValidation.Validations

Public Class FamilyLaserficheDocumentRepository
    Inherits SecureRecordRepository(Of FamilyDocument)

    ''' <summary>
    ''' Holds the field checks that Create and Update run before saving; it is also added to
    ''' Validators, so it belongs to the repository's validator set.
    ''' </summary>
    Public FamilyDocumentValidator As FamilyLaserficheDocumentValidator

    Sub New(ByRef EntityData As CAREEntities, Username As String, Optional ByVal familyID As Integer = 0)
        MyBase.New(EntityData, Username)

        'setup security validation
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ' ObjectName is the key passed to FindObjectRights, SecurityValidator and
        ' CustomPropertiesValidator, so all three read the settings of the same form.
        ObjectName = "FamilyDocumentForm"
        CannotAddMessage = "You do not have permission to add a new family document record."
        CannotDeleteMessage = "You do not have permission to delete family document records."
        CannotEditMessage = "You do not have permission to edit family document records."
        CannotViewMessage = "You do not have permission to view family document records."
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")

        'check data restriction rights
        SetFamilyDivisionID(familyID)

        ' Relies on SetFamilyDivisionID having run first, since it sets both familyDivisionID and
        ' UserFamilyID. The integer division ID is tested as a Boolean, so a zero division skips
        ' the restriction step and the form rights stand unchanged.
        If familyDivisionID Then
            Dim RestrictionCanView As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 0, UserFamilyID)
            Dim RestrictionCanAdd As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID)
            Dim RestrictionCanEdit As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID)
            Dim RestrictionCanDelete As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID)

            ' A right survives only if both the form rights and the family restriction allow it.
            ' Example: CanEdit True from the form and False from the restriction gives CanEdit
            ' False.
            Rights.CanView = Rights.CanView And RestrictionCanView
            Rights.CanAdd = Rights.CanAdd And RestrictionCanAdd
            Rights.CanEdit = Rights.CanEdit And RestrictionCanEdit
            Rights.CanDelete = Rights.CanDelete And RestrictionCanDelete

            ' A single denied restriction sets the summary text even when the other rights remain;
            ' ErrorSummary is the text the public methods throw when a broad rights check fails.
            If RestrictionCanView = False Or RestrictionCanAdd = False Or RestrictionCanEdit = False Or RestrictionCanDelete = False Then
                SecurityValidations.ErrorSummary = "Security rights for this form have not been granted."
            End If
        End If

        ' Assigned after the narrowing, so the validator holds the combined rights rather than the
        ' form rights alone.
        SecurityValidations.SecurityRights = Rights

        'setup custom properties validation
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")

        ' Passes this repository to the validator, which keeps a reference to it.
        FamilyDocumentValidator = New FamilyLaserficheDocumentValidator(Me)

        ' Registered in this order: security, custom properties, then document fields.
        Validators.Add(Me.SecurityValidations)
        Validators.Add(Me.CustomPropertiesValidations)
        Validators.Add(Me.FamilyDocumentValidator)

    End Sub

    ''' <summary>
    ''' Leaves both fields unchanged when no family has the given ID.
    ''' </summary>
    Private Sub SetFamilyDivisionID(familyID As Integer)
        Dim TheFamily As Family = Entities.Families.Where(Function(f) f.ID = familyID).FirstOrDefault()
        If TheFamily IsNot Nothing Then
            familyDivisionID = TheFamily.DivisionID
            UserFamilyID = familyID
        End If
    End Sub

    ''' <summary>
    ''' Returns 0 for an unknown family ID, and Create, Update and Delete then pass that 0 to
    ''' CheckDivisionRights.
    ''' </summary>
    Private Function GetFamilyDivisionID(familyID As Integer) As Integer
        Dim TheFamily As Family = Entities.Families.Where(Function(f) f.ID = familyID).FirstOrDefault()
        If TheFamily IsNot Nothing Then
            Return TheFamily.DivisionID
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Checks the division first, then the per-family restriction, and throws a different message
    ''' for each. An unknown family ID returns without any check, so callers that pass 0 or a
    ''' missing ID go on to their queries.
    ''' </summary>
    Private Sub CheckFamilyViewRights(familyID As Integer)
        Dim TheFamily As Family = Entities.Families.Where(Function(f) f.ID = familyID).FirstOrDefault()
        If TheFamily Is Nothing Then
            Return
        End If

        If Not SecurityValidations.CheckDivisionRights(UserID, TheFamily.DivisionID, "View") Then
            Throw New ModelValidationException("You do not have permission to view data for families outside of your division.")
        End If

        If Not SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 0, familyID) Then
            Throw New ModelValidationException("You do not have permission to view data for this family.")
        End If
    End Sub

    ''' <summary>
    ''' Reads the DocumentCategorySortOrder system option through a new DatabaseUtilities on the
    ''' context's connection, with 0 given to DefaultIfEmpty as the fallback. Any value above 0
    ''' makes List and ListByQuery sort by category.
    ''' </summary>
    Public Function GetCategorySortOrder() As Integer
        Dim databaseUtilities As DatabaseUtilities = New DatabaseUtilities(Entities.Connection)
        Return Utilities.DefaultIfEmpty(databaseUtilities.GetSystemOption("DocumentCategorySortOrder"), 0)
    End Function

    Public Function List(Optional familyId As Integer = 0) As List(Of FamilyDocument)
        Dim result As List(Of FamilyDocument)
        Dim sortOrder = GetCategorySortOrder()

        ' The broad view right is checked before the family-level checks, and either failure stops
        ' the method before the query runs.
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            CheckFamilyViewRights(familyId)
            Dim v As Object
            ' With category sorting on, List orders by the trimmed category name only, while
            ' ListByQuery adds newest date as a tie-breaker; otherwise the newest date comes
            ' first. Include loads DocumentCategory with each document.
            If sortOrder > 0 Then
                v = (From e In Entities.FamilyDocuments.Include("DocumentCategory") Where e.Family.ID = familyId Order By e.DocumentCategory.Name.Trim()).ToList()
            Else
                v = (From e In Entities.FamilyDocuments.Include("DocumentCategory") Where e.Family.ID = familyId Order By e.Date Descending).ToList()
            End If

            result = v
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        Return result
    End Function

    ''' <summary>
    ''' query holds up to three comma-separated filters, applied in memory after the database read:
    ''' date text, category name, description. Example: ",intake," keeps only documents whose
    ''' category name contains "intake", ignoring case.
    ''' </summary>
    Public Function ListByQuery(parentId As Integer, query As String) As List(Of FamilyDocument)
        Dim result As New List(Of FamilyDocument)
        Dim sortOrder = GetCategorySortOrder()

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            CheckFamilyViewRights(parentId)
            If sortOrder > 0 Then
                result = (From e In Entities.FamilyDocuments.Include("DocumentCategory").Include("Family") Where e.Family.ID = parentId Order By e.DocumentCategory.Name.Trim(), e.Date Descending).ToList()
            Else
                result = (From e In Entities.FamilyDocuments.Include("DocumentCategory").Include("Family") Where e.Family.ID = parentId Order By e.Date Descending).ToList()
            End If

            ' Each filter runs on the already loaded list and narrows the previous result. The
            ' date filter matches against Date.ToString(), so it depends on the current culture's
            ' date format and is case-sensitive; the other two lower-case both sides.
            If query <> "" Then
                Dim queries As String() = query.Split(",")

                If queries(0) <> "" Then
                    result = result.Where(Function(e) e.Date.ToString().Contains(queries(0))).ToList()
                End If


                If queries(1) <> "" Then
                    result = result.Where(Function(e) e.DocumentCategory.Name.ToLower().Contains(queries(1).ToLower())).ToList()
                End If

                If queries(2) <> "" Then
                    result = result.Where(Function(e) e.Description.ToLower().Contains(queries(2).ToLower())).ToList()
                End If
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        Return result
    End Function

    ''' <summary>
    ''' Checks run in this order: add right, division rights for the record's family, per-family add
    ''' restriction, then field validation. The record is added and saved only after all of them
    ''' pass.
    ''' </summary>
    Public Overrides Function Create(record As FamilyDocument) As FamilyDocument

        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then

            'check division permissions
            If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(record.FamilyID), "Add") Then
                ' Uses record.FamilyID rather than UserFamilyID, so each record is checked against
                ' its own family.
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, record.FamilyID) Then
                    If FamilyDocumentValidator.Validate(record) Then
                        Entities.FamilyDocuments.AddObject(record)
                        SaveChanges()
                        ' Reloads the record through Find, which applies the view right and the
                        ' family view checks, so returning the new record also needs view
                        ' permission.
                        Return Find(record.ID)
                    Else
                        Throw New ModelValidationException("There was a problem trying to add the document.  Please review the errors below:")
                    End If
                Else
                    Throw New ModelValidationException("You do not have permission to add data for this family.")
                End If
            Else
                Throw New ModelValidationException("You do not have permission to add data for families outside of your division.")
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Returns True on success; every denied check throws, so it never returns False.
    ''' </summary>
    Public Overrides Function Delete(record As FamilyDocument) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then

            'check division permissions
            If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(record.FamilyID), "Delete") Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, record.FamilyID) Then
                    ' Removes the record from the context and commits at once through SaveChanges.
                    Entities.DeleteObject(record)
                    SaveChanges()
                    Return True
                Else
                    Throw New ModelValidationException("You do not have permission to delete data for this family.")
                End If
            Else
                Throw New ModelValidationException("You do not have permission to delete data for families outside of your division.")
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Returns Nothing for an unknown ID without throwing; when the record is found, its family's
    ''' view checks run before it is returned.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As FamilyDocument
        Dim result As FamilyDocument

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            result = Entities.FamilyDocuments.Where(Function(e) e.ID = id).Select(Function(e) e).FirstOrDefault()
            If result IsNot Nothing Then
                CheckFamilyViewRights(result.FamilyID)
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        Return result

    End Function

    ''' <summary>
    ''' Needs the edit right, then goes through Find, so the caller also needs view rights for the
    ''' record's family.
    ''' </summary>
    Public Overrides Function Edit(id As Integer) As FamilyDocument

        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then

            Return Find(id)

        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Returns a blank record for the add form and checks only the broad add right; the family
    ''' checks wait until Create.
    ''' </summary>
    Public Overrides Function [New]() As FamilyDocument

        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Return New FamilyDocument()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Works like New but fills in FamilyID, which Create later uses for its division and
    ''' restriction checks.
    ''' </summary>
    Public Overloads Function [New](FamilyID As Integer) As FamilyDocument

        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Return New FamilyDocument With {.FamilyID = FamilyID}
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Follows the same check order as Create but neither adds nor attaches the record; SaveChanges
    ''' commits whatever changes the context already tracks.
    ''' </summary>
    Public Overrides Function Update(record As FamilyDocument) As FamilyDocument

        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then

            'check division permissions
            If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(record.FamilyID), "Edit") Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, record.FamilyID) Then
                    If FamilyDocumentValidator.Validate(record) Then
                        ' Find reloads the saved record with the view checks applied.
                        SaveChanges()
                        Return Find(record.ID)
                    Else
                        Throw New ModelValidationException("There was a problem trying to add the document.  Please review the errors below:")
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

End Class
