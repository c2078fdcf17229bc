' Gives read-only access to a family's division transfer history, newest transfer first. View
' checks go through a separate security validator built for the FamilyDivisionHistoryForm object
' with the rights of FamilyForm, not the base SecurityValidations. Every write entry point,
' including New, throws ModelValidationException, so history can only be read here. The
' constructor stores the family context and looks up its division before calling Initialize last.
Imports CAREData.ModelValidation

Public Class FamilyDivisionHistoryRepository
    Inherits EntityListRepository(Of FamilyDivisionHistoryItem)

    Public DivisionHistoryValidator As FamilyDivisionHistoryValidator
    Public FamilyDivisionHistorySecurityValidations As SecurityValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String, Optional ByVal familyID As Integer = 0)
        MyBase.New(EntityData, Username)

        ObjectName = "FamilyForm"
        CannotAddMessage = "You do not have permission to add a new family division history record."
        CannotDeleteMessage = "You do not have permission to delete family division history records."
        CannotEditMessage = "You do not have permission to edit family division history records."
        CannotViewMessage = "You do not have permission to view family division history records."

        ' Pairs the history form name with the rights found for FamilyForm. Find and List consult
        ' only this validator.
        FamilyDivisionHistorySecurityValidations = New SecurityValidator(CAREDataRepository, "FamilyDivisionHistoryForm", SecurityRepository.FindObjectRights("FamilyForm"), "")

        DivisionHistoryValidator = New FamilyDivisionHistoryValidator(Me)
        PrimaryValidator = DivisionHistoryValidator
        EntityGroup = "FamilyDivisionHistoryItems"
        UserFamilyID = familyID
        SetFamilyDivisionID(familyID)
        Initialize()
    End Sub

    Public Overrides Function Find(ByVal id As Integer) As FamilyDivisionHistoryItem
        If FamilyDivisionHistorySecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Returns the item with its division loaded, or Nothing when no history item has this
            ' ID.
            Return (From e In Entities.FamilyDivisionHistoryItems.Include("Division")
                     Where e.ID = id
                     Select e).FirstOrDefault

        Else
            Throw New ModelValidation.ModelValidationException(FamilyDivisionHistorySecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional ByVal familyID As Integer = 0) As System.Collections.Generic.List(Of FamilyDivisionHistoryItem)

        If FamilyDivisionHistorySecurityValidations.HasViewRights(CannotViewMessage) Then
            ' The default familyID of 0 is used as a real filter value, so calling List with no
            ' argument queries family 0 rather than all families.
            Return (From e In Entities.FamilyDivisionHistoryItems.Include("Division")
                     Where e.FamilyID = familyID
                     Select e
                     Order By e.TransferDate Descending).ToList
        Else
            Throw New ModelValidation.ModelValidationException(FamilyDivisionHistorySecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' This function should not be used since the family entry division history is an automatically-tracked list and is read-only.
    ''' </summary>
    Public Overrides Function Create(ByVal record As FamilyDivisionHistoryItem) As FamilyDivisionHistoryItem
        ' The request is refused with ModelValidationException, the same type thrown on permission
        ' failures, whatever the record holds.
        Throw New ModelValidation.ModelValidationException("You cannot add new family division history entries.")
    End Function

    ''' <summary>
    ''' This function should not be used since the family entry division history is an automatically-tracked list and is read-only.
    ''' </summary>
    Public Overrides Function Update(ByVal record As FamilyDivisionHistoryItem) As FamilyDivisionHistoryItem
        Throw New ModelValidation.ModelValidationException("You cannot edit family division history entries.")
    End Function
    ''' <summary>
    ''' This function should not be used since the family entry division history is an automatically-tracked list and is read-only.
    ''' </summary>
    Public Overrides Function Delete(ByVal record As FamilyDivisionHistoryItem) As Boolean
        Throw New ModelValidation.ModelValidationException("You cannot delete new family division history entries.")
    End Function

    ''' <summary>
    ''' Even creating a blank item is refused, so no new record can be started through this
    ''' repository.
    ''' </summary>
    Public Overrides Function [New]() As FamilyDivisionHistoryItem
        Throw New ModelValidation.ModelValidationException("You cannot add new family division history entries.")
    End Function
    ''' <summary>
    ''' Same lookup as in the case note repository: an unknown family ID leaves familyDivisionID
    ''' unchanged.
    ''' </summary>
    Private Sub SetFamilyDivisionID(ByVal familyID As Integer)
        Dim family = (From f In Entities.Families
                     Where f.ID = familyID).FirstOrDefault()
        If family IsNot Nothing Then
            Me.familyDivisionID = family.DivisionID
        End If
    End Sub
End Class
