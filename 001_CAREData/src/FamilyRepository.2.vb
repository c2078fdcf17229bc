Imports CAREData.ModelValidation

Partial Public Class FamilyRepository
    Inherits SecureRecordRepository(Of Family)

    ''' <summary>
    ''' Retrieves the Family record for the specified ID.
    ''' </summary>
    ''' <param name="ID">The ID of the family to retrieve.</param>
    Public Overrides Function Find(ID As Integer) As Family

        ' The view-rights check runs first, so a user without view rights gets the error summary
        ' even for ID 0 or an unknown ID.
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then

            ' ID 0 returns a blank, unsaved Family without querying and without the division and
            ' data restriction checks. Only the general view-rights check above applies to it.
            If ID = 0 Then Return New Family

            ' Division and the specialists are loaded eagerly with the family.
            Dim Result = (From f In Entities.Families.Include("Division").Include("FamilySpecialists.Specialist") Where f.ID = ID Select f).FirstOrDefault

            If Result IsNot Nothing Then
                'Validate that the family exists and that the user has rights to view it.
                If SecurityValidations.CheckDivisionRights(UserID, Result.DivisionID, "View") Then
                    ' The data restriction check runs only after the division check has passed.
                    If SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 0, ID) Then
                        If Result Is Nothing Then Result = New Family
                        Find = Result
                    Else
                        Throw New ModelValidationException("You do not have permission to view data for this family.")
                    End If
                Else
                    Throw New ModelValidationException("You do not have permission to view data for families outside of your division.")
                End If
            Else
                Throw New ModelValidationException("The family does not exist in the system.")
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Retrieves the families with a matching primary SSN (and possibly a different ID)
    ''' </summary>
    ''' <param name="SSN">The primary SSN used to look up</param>
    ''' <param name="FamilyIDToExclude">A optional family ID to exclude from the search (so the same family is not returned)</param>
    ''' <returns>A list of family records</returns>
    Public Function FindByPrimarySSN(SSN As String, Optional FamilyIDToExclude As Integer = 0) As List(Of Family)

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Dim Result = Entities.Families.Select(Function(f) f)
            ' With the default of 0, no family is excluded.
            If FamilyIDToExclude <> 0 Then
                ' Matches the value against both PrimarySSN and SecondarySSN, with dashes removed
                ' on both sides, so "123-45-6789" finds a stored "123456789".
                Result = Result.Where(Function(s) (s.PrimarySSN.Replace("-", "") = SSN.Replace("-", "") Or s.SecondarySSN.Replace("-", "") = SSN.Replace("-", "")) And s.ID <> FamilyIDToExclude)
            Else
                Result = Result.Where(Function(s) s.PrimarySSN.Replace("-", "") = SSN.Replace("-", "") Or s.SecondarySSN.Replace("-", "") = SSN.Replace("-", ""))
            End If
            Return Result.ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Retrieves the families with a matching secondary SSN (and possibly a different ID)
    ''' </summary>
    ''' <param name="SSN">The secondary SSN used to look up</param>
    ''' <param name="FamilyIDToExclude">A optional family ID to exclude from the search (so the same family is not returned)</param>
    ''' <returns>A list of family records</returns>
    Public Function FindBySecondarySSN(SSN As String, Optional FamilyIDToExclude As Integer = 0) As List(Of Family)

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            If FamilyIDToExclude <> 0 Then
                ' Unlike FindByPrimarySSN, this compares SecondarySSN exactly as stored, without
                ' removing dashes, and does not check PrimarySSN.
                Return (From f In Entities.Families Where f.SecondarySSN = SSN And f.ID <> FamilyIDToExclude Select f).ToList
            Else
                Return (From f In Entities.Families Where f.SecondarySSN = SSN Select f).ToList
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Retrieves the providers with a matching TaxID (and possibly a different ID)
    ''' </summary>
    ''' <param name="TaxID">The provider's TaxID</param>
    ''' <param name="IDToExclude">A optional ID to exclude from the search (so the same record is not returned)</param>
    ''' <returns>A list of provider records</returns>
    Public Function FindByTaxID(TaxID As String, Optional IDToExclude As Integer = 0) As List(Of Provider)

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Dim Results = Entities.Providers.Select(Function(f) f)
            If IDToExclude <> 0 Then
                ' Dashes are removed on both sides, so "12-3456789" matches a stored "123456789".
                Results = Results.Where(Function(s) s.TaxID.Replace("-", "") = TaxID.Replace("-", "") And s.ID <> IDToExclude)
            Else
                Results = Results.Where(Function(s) s.TaxID.Replace("-", "") = TaxID.Replace("-", ""))
            End If
            Return Results.ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Retrieves the families with a matching case number (and a different ID)
    ''' </summary>
    ''' <param name="CaseNumber">The case number to look up</param>
    ''' <param name="FamilyIDToExclude">A family ID to exclude from the search (so the same family is not returned)</param>
    ''' <returns>A list of family records</returns>
    Public Function FindDuplicateCaseNumber(CaseNumber As String, FamilyIDToExclude As Integer) As List(Of Family)

        Return (From e In Entities.Families Where e.CaseNumber = CaseNumber And e.ID <> FamilyIDToExclude).ToList

    End Function

    ''' <summary>
    ''' Finds families with email addresses that match the passed email address.
    ''' </summary>
    ''' <param name="EmailAddress">A string containing the email address to check for duplicates.</param>
    ''' <param name="familyIDToExclude">The ID of the family object to exclude from the check.</param>
    ''' <returns>A List of Family objects.</returns>
    Public Function FindDuplicateEmailAddresses(ByVal EmailAddress As String, familyIDToExclude As Integer) As List(Of Family)

        ' When duplicate e-mail addresses are allowed, an empty list is returned, so callers see
        ' no duplicates.
        If AllowDuplicateEmail() = False Then
            ' A family matches if either its primary or its secondary address equals the given
            ' value.
            Return (From e In Entities.Families Where (e.PrimaryEmailAddress = EmailAddress Or e.SecondaryEmailAddress = EmailAddress) And e.ID <> familyIDToExclude).ToList
        End If

        Return New List(Of Family)
    End Function

End Class
