' Manages Agency records for the data layer. Reads and the ID allocator are guarded by
' SecurityValidations view or add rights. Create and Update cut the phone and fax fields down to
' digits, then hand the record to the inherited implementation. Delete runs an
' AgencyDeletionValidator that calls back into HasSpecialistWithAgency, and it refuses any agency
' that a Specialist still references. The AgencyValidator built in the constructor is installed as
' PrimaryValidator.
Imports System.Data.Entity
Imports System.Data.Entity.Core.EntityClient
Imports System.Text.RegularExpressions

Public Class AgencyRepository
    Inherits EntityListRepository(Of Agency)

    Public AgencyValidator As AgencyValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)

        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "AgencyForm"

        '   Default Messages
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        ' Validators
        AgencyValidator = New AgencyValidator(Me)
        PrimaryValidator = AgencyValidator

        EntityGroup = "Agencies"
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As Agency
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Dim retVal = Entities.Agencies.FirstOrDefault(Function(i) i.ID = id)
            Return retVal
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The id parameter is not used; every agency is returned, sorted by Name.
    ''' </summary>
    Public Overrides Function List(Optional id As Integer = 0) As List(Of Agency)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Dim retVal = Entities.Agencies.OrderBy(Function(n) n.Name).ToList()
            Return retVal
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Proposes the next key without adding anything to the context: with existing IDs 3 and 7 it
    ''' returns an Agency with ID 8, and with an empty table it returns ID 1. Two calls before a
    ''' save therefore return the same ID.
    ''' </summary>
    Public Overrides Function [New]() As Agency
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Dim newid As Integer
            If Entities.Agencies.Any Then
                newid = Entities.Agencies.Select(Function(e) e.ID).Max + 1
            Else
                newid = 1
            End If

            Dim retVal = New Agency With {.ID = newid}

            Return retVal
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The deletion validator is built and added to Validators before the rights check, so each
    ''' call, whether allowed or refused, appends one more entry. A record linked to any Specialist
    ''' raises the validator's message instead of being deleted. The result is True when
    ''' Entities.SaveChanges reports at least one affected row.
    ''' </summary>
    Public Overrides Function Delete(record As Agency) As Boolean
        Dim retVal As Boolean
        Dim DeletionValidator = New AgencyDeletionValidator(Me)
        Validators.Add(DeletionValidator)

        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            If DeletionValidator.Validate(record) Then
                Entities.DeleteObject(record)
                retVal = Entities.SaveChanges <> 0
            Else
                Throw New ModelValidation.ModelValidationException(DeletionValidator.Message)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        Return retVal
    End Function

    ''' <summary>
    ''' Each listed phone or fax field keeps only its digits before the base Create sees it, so
    ''' "(555) 123-4567" becomes "5551234567". In Visual Basic an empty string compares equal to
    ''' Nothing, so an empty field is stored as Nothing. A value with no digits, such as "n/a",
    ''' becomes an empty string.
    ''' </summary>
    Public Overrides Function Create(record As Agency) As Agency
        ' Remove all non-numeric characters from Phone
        record.Phone = If(record.Phone <> Nothing, Regex.Replace(record.Phone, "[^0-9]", ""), Nothing)
        ' Remove all non-numeric characters from FaxNumber
        record.FaxNumber = If(record.FaxNumber <> Nothing, Regex.Replace(record.FaxNumber, "[^0-9]", ""), Nothing)

        ' Remove all non-numeric characters from AppealsContactPhone
        record.AppealsContactPhone = If(record.AppealsContactPhone <> Nothing, Regex.Replace(record.AppealsContactPhone, "[^0-9]", ""), Nothing)
        ' Remove all non-numeric characters from AppealsFax
        record.AppealsFax = If(record.AppealsFax <> Nothing, Regex.Replace(record.AppealsFax, "[^0-9]", ""), Nothing)

        ' Remove all non-numeric characters from GAINCoordinatorPhone
        record.GAINCoordinatorPhone = If(record.GAINCoordinatorPhone <> Nothing, Regex.Replace(record.GAINCoordinatorPhone, "[^0-9]", ""), Nothing)

        ' Remove all non-numeric characters from LicContact1Phone
        record.LicContact1Phone = If(record.LicContact1Phone <> Nothing, Regex.Replace(record.LicContact1Phone, "[^0-9]", ""), Nothing)
        ' Remove all non-numeric characters from LicContact2Phone
        record.LicContact2Phone = If(record.LicContact2Phone <> Nothing, Regex.Replace(record.LicContact2Phone, "[^0-9]", ""), Nothing)

        ' Remove all non-numeric characters from DepartmentPhone
        record.DepartmentPhone = If(record.DepartmentPhone <> Nothing, Regex.Replace(record.DepartmentPhone, "[^0-9]", ""), Nothing)

        ' The _ZALDEMEX, _ZENROVEX and _DALLAFEN phone and fax fields are not stripped and reach the base call
        ' as entered.
        Return MyBase.Create(record)
    End Function

    ''' <summary>
    ''' Applies the same digit-only cleanup as Create to the same eight fields, so both paths store
    ''' phone numbers in one format.
    ''' </summary>
    Public Overrides Function Update(record As Agency) As Agency
        ' Remove all non-numeric characters from Phone
        record.Phone = If(record.Phone <> Nothing, Regex.Replace(record.Phone, "[^0-9]", ""), Nothing)

        ' Remove all non-numeric characters from FaxNumber
        record.FaxNumber = If(record.FaxNumber <> Nothing, Regex.Replace(record.FaxNumber, "[^0-9]", ""), Nothing)

        ' Remove all non-numeric characters from AppealsContactPhone
        record.AppealsContactPhone = If(record.AppealsContactPhone <> Nothing, Regex.Replace(record.AppealsContactPhone, "[^0-9]", ""), Nothing)
        ' Remove all non-numeric characters from AppealsFax
        record.AppealsFax = If(record.AppealsFax <> Nothing, Regex.Replace(record.AppealsFax, "[^0-9]", ""), Nothing)

        ' Remove all non-numeric characters from GAINCoordinatorPhone
        record.GAINCoordinatorPhone = If(record.GAINCoordinatorPhone <> Nothing, Regex.Replace(record.GAINCoordinatorPhone, "[^0-9]", ""), Nothing)

        ' Remove all non-numeric characters from LicContact1Phone
        record.LicContact1Phone = If(record.LicContact1Phone <> Nothing, Regex.Replace(record.LicContact1Phone, "[^0-9]", ""), Nothing)
        ' Remove all non-numeric characters from LicContact2Phone
        record.LicContact2Phone = If(record.LicContact2Phone <> Nothing, Regex.Replace(record.LicContact2Phone, "[^0-9]", ""), Nothing)

        ' Remove all non-numeric characters from DepartmentPhone
        record.DepartmentPhone = If(record.DepartmentPhone <> Nothing, Regex.Replace(record.DepartmentPhone, "[^0-9]", ""), Nothing)

        ' The cleaned values are written onto the caller's own record object, so the caller sees
        ' digit-only values even if the base Update then throws.
        Return MyBase.Update(record)
    End Function

    ''' <summary>
    ''' Reports whether any Specialist points at the agency and makes no rights check of its own;
    ''' ValidateLinkedRecords calls it during deletion, and True blocks the delete.
    ''' </summary>
    Public Function HasSpecialistWithAgency(AgencyID As Integer) As Boolean

        Dim rec = Entities.Specialists.FirstOrDefault(Function(e) e.AgencyID = AgencyID)
        Return rec IsNot Nothing
    End Function

End Class
