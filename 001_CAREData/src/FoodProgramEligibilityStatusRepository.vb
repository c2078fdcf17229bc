' Gives read access to FoodProgramEligibilityStatus entities. Each read is gated by the view
' rights check and throws ModelValidationException with the security error summary when refused.
' The constructor sets the permission messages, installs a FoodProgramEligibilityStatusValidator
' as the primary validator and then calls Initialize. No Delete override or reference check is
' defined here, unlike the Ethnicity and FamilyMember repositories.
Imports System.Data.SqlClient
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Data.Entity.Core.Objects
Imports System

Public Class FoodProgramEligibilityStatusRepository
    Inherits EntityListRepository(Of FoodProgramEligibilityStatus)

    Public FoodProgramEligibilityStatusValidator As FoodProgramEligibilityStatusValidator

    Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupFoodProgramEligibilityStatusForm"

        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        FoodProgramEligibilityStatusValidator = New FoodProgramEligibilityStatusValidator(Me)

        PrimaryValidator = FoodProgramEligibilityStatusValidator

        EntityGroup = "FoodProgramEligibilityStatuses"

        Initialize()

    End Sub


    Overrides Function Find(id As Integer) As FoodProgramEligibilityStatus
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Returns Nothing when no status has the given ID.
            Return Entities.FoodProgramEligibilityStatuses.Where(Function(i) i.ID = id).FirstOrDefault
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Overrides Function List(Optional id As Integer = 0) As List(Of FoodProgramEligibilityStatus)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' The id argument is ignored; all statuses come back sorted by Name.
            Return Entities.FoodProgramEligibilityStatuses.OrderBy(Function(n) n.Name).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

End Class
