' Guards reads and writes of family document records with layered permission checks before
' touching the entity context. The constructor loads the form's rights, narrows them by per-family
' data restrictions when a known family ID is given, and registers the security, custom-property
' and document validators. Each operation checks the form-level right first. Where a family is
' known, it then checks division and per-family restrictions, and only after that queries or
' saves. Create and Update pass the record to FamilyDocumentValidator before saving and return the
' stored row through Find, so they also go through its view checks.
Imports System.Data.Entity
Imports CAREData.ModelValidation

Public Class FamilyDocumentRepository
    Inherits SecureRecordRepository(Of FamilyDocument)

    ''' <summary>
    ''' Built with a reference back to this repository; it sits in the Validators list and Create
    ''' and Update also call it directly.
    ''' </summary>
    Public FamilyDocumentValidator As FamilyDocumentValidator

#Region "Constructors"

    ''' <summary>
    ''' familyID defaults to 0, which matches no family, so the rights loaded for the form are left
    ''' as they are.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String, Optional familyID As Integer = 0)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "FamilyDocumentForm"
        CannotAddMessage = "You do not have permission to add a new family document record."
        CannotDeleteMessage = "You do not have permission to delete family document records."
        CannotEditMessage = "You do not have permission to edit family document records."
        CannotViewMessage = "You do not have permission to view family document records."

        ' Rights are loaded before SecurityValidations is built, because the validator is
        ' constructed with them.
        Rights = Me.SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New SecurityValidator(Me.CAREDataRepository, ObjectName, Rights, "")

        'Set Division ID
        SetFamilyDivisionID(familyID)


        ' familyDivisionID stays 0 when the family is not found, so narrowing applies only to an
        ' existing family. Each right becomes the And of the form right and the user's restriction
        ' for this family. For example, CanEdit True with canEditUser False gives False.
        If Me.familyDivisionID <> 0 Then
            Dim canViewUser = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 0, UserFamilyID)
            Dim canAddUser = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID)
            Dim canEditUser = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID)

            Dim canDeleteUser = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID)


            Me.Rights.CanView = Me.Rights.CanView And canViewUser
            Me.Rights.CanAdd = Me.Rights.CanAdd And canAddUser
            Me.Rights.CanEdit = Me.Rights.CanEdit And canEditUser
            Me.Rights.CanDelete = Me.Rights.CanDelete And canDeleteUser

            ' One denied action is enough to set the summary, even when the other three are
            ' allowed.
            If Not (canViewUser And canAddUser And canEditUser And canDeleteUser) Then
                Me.SecurityValidations.ErrorSummary = "Security rights for this form have not been granted."
            End If
        End If

        ' Assigned after the narrowing above, so the validator holds the final rights.
        SecurityValidations.SecurityRights = Rights

        CustomPropertiesValidations = New CustomPropertiesValidator(Me.CAREDataRepository, ObjectName, "")

        FamilyDocumentValidator = New FamilyDocumentValidator(Me)

        'Add Validation objects
        Me.Validators.Add(Me.SecurityValidations)
        Me.Validators.Add(Me.CustomPropertiesValidations)
        Me.Validators.Add(Me.FamilyDocumentValidator)


    End Sub

    ''' <summary>
    ''' Sets both fields only when the family exists; otherwise they keep their previous values.
    ''' </summary>
    Private Sub SetFamilyDivisionID(familyID As Integer)
        Dim objFamilyData = Me.Entities.Families.FirstOrDefault(Function(f) f.ID = familyID)

        If objFamilyData IsNot Nothing Then
            Me.familyDivisionID = objFamilyData.DivisionID
            Me.UserFamilyID = familyID
        End If
    End Sub


#End Region

#Region "Private Methods"
    ''' <summary>
    ''' An unknown family yields 0, which is then passed to CheckDivisionRights as the division.
    ''' </summary>
    Private Function GetFamilyDivisionID(familyID As Integer) As Integer
        Dim objFamilyData = Me.Entities.Families.FirstOrDefault(Function(f) f.ID = familyID)

        If objFamilyData IsNot Nothing Then
            Return objFamilyData.DivisionID
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Throws on the first failed check. Division rights are tested before the per-family
    ''' restriction, so the division message is the one raised when both fail.
    ''' </summary>
    Private Sub CheckFamilyViewRights(familyID As Integer)
        If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(familyID), "View") = False Then
            Throw New ModelValidationException("You do not have permission to view data for families outside of your division.")
        End If

        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 0, familyID) = False Then
            Throw New ModelValidationException("You do not have permission to view data for this family.")
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Reads the DocumentCategorySortOrder system option through a DatabaseUtilities built on the
    ''' context's connection, and an empty value becomes 0. Any value above 0 makes the list methods
    ''' sort by category name. For example, "1" sorts by category, while an empty value gives newest
    ''' date first.
    ''' </summary>
    Public Function GetCategorySortOrder() As Integer
        Dim connection As System.Data.Entity.Core.EntityClient.EntityConnection = Entities.Connection
        Dim DatabaseUtilities As DatabaseUtilities = New DatabaseUtilities(connection)

        Return Utilities.DefaultIfEmpty(DatabaseUtilities.GetSystemOption("DocumentCategorySortOrder"), 0)
    End Function

    ''' <summary>
    ''' The family filter applies even for familyId 0, matching only documents whose family ID is 0,
    ''' and the family checks are skipped in that case. Under category ordering, this method sorts
    ''' by trimmed category name alone, with no date tiebreak.
    ''' </summary>
    Public Overloads Function List(Optional familyId As Integer = 0) As List(Of FamilyDocument)
        Dim cat As Integer
        cat = GetCategorySortOrder()

        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

        If familyId <> 0 Then
            CheckFamilyViewRights(familyId)
        End If

        If cat > 0 Then
            Return Me.Entities.FamilyDocuments.Include("DocumentCategory").Where(Function(e) e.Family.ID = familyId).OrderBy(Function(e) e.DocumentCategory.Name.Trim()).ToList()
        Else
            Return Me.Entities.FamilyDocuments.Include("DocumentCategory").Where(Function(e) e.Family.ID = familyId).OrderByDescending(Function(e) e.Date).ToList()
        End If

    End Function


    ''' <summary>
    ''' Uses the same base query as List but also loads Family, and under category ordering breaks
    ''' ties by newest date. query holds comma-separated filters in the order date, category,
    ''' description. An empty part turns that filter off, and the code indexes at least three parts,
    ''' e.g. ",letter,".
    ''' </summary>
    Public Overloads Function ListByQuery(parentId As Integer, query As String) As List(Of FamilyDocument)
        Dim docList As New List(Of FamilyDocument)
        Dim cat As Integer

        cat = GetCategorySortOrder()

        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

        If parentId <> 0 Then
            CheckFamilyViewRights(parentId)
        End If

        If cat > 0 Then
            docList = Me.Entities.FamilyDocuments.Include("DocumentCategory").Include("Family").Where(Function(e) e.Family.ID = parentId).OrderBy(Function(e) e.DocumentCategory.Name.Trim()).ThenByDescending(Function(e) e.Date).ToList()
        Else
            docList = Me.Entities.FamilyDocuments.Include("DocumentCategory").Include("Family").Where(Function(e) e.Family.ID = parentId).OrderByDescending(Function(e) e.Date).ToList()
        End If

        ' Filtering runs in memory on the loaded list. The date filter is a substring match on
        ' Date.ToString, so it follows the current culture's date format. Category and description
        ' are compared in lower case, so ",LETTER," keeps a category named "Cover Letter".
        If query <> "" Then
            Dim parameters() As String = query.Split(","c)

            If parameters(0) <> "" Then
                docList = docList.Where(Function(e) e.Date.ToString.Contains(parameters(0))).ToList()
            End If

            If parameters(1) <> "" Then
                docList = docList.Where(Function(e) e.DocumentCategory.Name.ToLower.Contains(parameters(1).ToLower())).ToList()
            End If

            If parameters(2) <> "" Then
                docList = docList.Where(Function(e) e.Description.ToLower.Contains(parameters(2).ToLower())).ToList()
            End If
        End If

        Return docList

    End Function

    ''' <summary>
    ''' Checks run in this order: form add right, the division of the record's family, the
    ''' per-family restriction, then field validation. The first failure throws and nothing is
    ''' added.
    ''' </summary>
    Public Overrides Function Create(record As FamilyDocument) As FamilyDocument

        If Not SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

        If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(record.FamilyID), "Add") = False Then
            Throw New ModelValidationException("You do not have permission to add data for families outside of your division.")
        End If

        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, record.FamilyID) = False Then
            Throw New ModelValidationException("You do not have permission to add data for this family.")
        End If

        If Not FamilyDocumentValidator.Validate(record) Then
            Throw New ModelValidationException("There was a problem trying to add the document.  Please review the errors below:")
        End If

        Me.Entities.FamilyDocuments.AddObject(record)
        Me.SaveChanges()

        ' Re-read through Find, so the caller also needs view rights; the record is already saved
        ' if that check throws.
        Return Me.Find(record.ID)

    End Function

    ''' <summary>
    ''' Uses the same three permission steps as Create but no field validation. It returns True
    ''' whenever SaveChanges completes, and any failure surfaces as an exception.
    ''' </summary>
    Public Overrides Function Delete(record As FamilyDocument) As Boolean
        If Not SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

        If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(record.FamilyID), "Delete") = False Then
            Throw New ModelValidationException("You do not have permission to delete data for families outside of your division.")
        End If

        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, record.FamilyID) = False Then
            Throw New ModelValidationException("You do not have permission to delete data for this family.")
        End If


        Me.Entities.DeleteObject(record)
        Me.SaveChanges()

        Return True
    End Function

    ''' <summary>
    ''' Returns Nothing for an unknown ID. Family checks run only when a document is found, and they
    ''' use its FamilyID.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As FamilyDocument
        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

        Dim document = Me.Entities.FamilyDocuments.Where(Function(e) e.ID = id).Select(Function(e) e).FirstOrDefault()

        If document IsNot Nothing Then
            CheckFamilyViewRights(document.FamilyID)
        End If

        Return document
    End Function

    ''' <summary>
    ''' Requires the edit right on top of the view checks inside Find.
    ''' </summary>
    Public Overrides Function Edit(id As Integer) As FamilyDocument
        If Not SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If
        Return Me.Find(id)
    End Function

    ''' <summary>
    ''' Both New overloads check only the form add right; division and family checks wait until
    ''' Create.
    ''' </summary>
    Public Overrides Function [New]() As FamilyDocument
        If Not SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If
        Return New FamilyDocument
    End Function

    Public Overloads Function [New](FamilyID As Integer) As FamilyDocument
        If Not SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If
        Return New FamilyDocument With {
                .FamilyID = FamilyID
            }
    End Function


    ''' <summary>
    ''' The record is not attached here, so SaveChanges persists it only if this context already
    ''' tracks it, as with an entity returned by Edit or Find.
    ''' </summary>
    Public Overrides Function Update(record As FamilyDocument) As FamilyDocument
        If Not SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

        If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(record.FamilyID), "Edit") = False Then
            Throw New ModelValidationException("You do not have permission to edit data for families outside of your division.")
        End If

        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, record.FamilyID) = False Then
            Throw New ModelValidationException("You do not have permission to edit data for this family.")
        End If


        If Not FamilyDocumentValidator.Validate(record) Then
            Throw New ModelValidationException("There was a problem trying to add the document.  Please review the errors below:")
        End If

        Me.SaveChanges()

        Return Me.Find(record.ID)
    End Function

End Class
