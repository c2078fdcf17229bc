' Gives view-checked read access to food program eligibility rows, each loaded with its
' FoodProgramEligibilityStatus. It also deletes or copies all rows that share one effective date.
' The constructor sets up a FoodProgramEligibilityValidator that points back at this repository,
' makes it the primary validator and then calls Initialize. When the view-rights check fails, each
' read throws ModelValidationException with the security error summary.
Imports CAREData.ModelValidation

Public Class FoodProgramEligibilityRepository
    Inherits EntityListRepository(Of FoodProgramEligibility)
    Public FoodProgramEligibilityValidator As FoodProgramEligibilityValidator

    ''' <summary>
    ''' The validator is handed Me, so it is built after the base setup. Initialize is called last,
    ''' once every setting including EntityGroup is assigned.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupFoodProgramEligibilityForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        FoodProgramEligibilityValidator = New FoodProgramEligibilityValidator(Me)
        PrimaryValidator = FoodProgramEligibilityValidator

        EntityGroup = "FoodProgramEligibilities"
        Initialize()
    End Sub

    Public Overrides Function Find(ByVal id As Integer) As FoodProgramEligibility
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Returns Nothing when no row has the given ID.
            Return (From i In Entities.FoodProgramEligibilities.Include("FoodProgramEligibilityStatus") Where i.ID = id).FirstOrDefault()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function List(Optional ByVal id As Integer = 0) As List(Of FoodProgramEligibility)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' The id argument is not used. All rows come back newest effective date first, then by
            ' family size, income start and status code.
            Return (From n In Entities.FoodProgramEligibilities.Include("FoodProgramEligibilityStatus") Order By n.EffectiveDate Descending, n.FamilySize, n.IncomeStart, n.FoodProgramEligibilityStatus.Code).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Function ListByEffectiveDate(Optional ByVal id As Integer = 0, Optional ByVal EffectiveDate As Date = Nothing) As List(Of FoodProgramEligibility)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Only rows whose EffectiveDate equals the argument are returned, so the descending
            ' date key has no effect. Order comes from family size, income start and status code.
            ' The id argument is not used.
            Return (From e In Entities.FoodProgramEligibilities.Include("FoodProgramEligibilityStatus") Where e.EffectiveDate = EffectiveDate Order By e.EffectiveDate Descending, e.FamilySize, e.IncomeStart, e.FoodProgramEligibilityStatus.Code).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Function DeleteEligibilitySchedule(ByVal EffectiveDate As Nullable(Of Date)) As Boolean
        Dim BoolValue As Boolean
        Dim FPERecord As List(Of FoodProgramEligibility)

        'Get all recods to delete
        FPERecord = (From e In Entities.FoodProgramEligibilities Where e.EffectiveDate = EffectiveDate).ToList
        ' Each matching row is deleted and saved on its own. The result is True when at least one
        ' row matched and False when none did.
        If FPERecord.Count > 0 Then
            For Each record In FPERecord
                Entities.DeleteObject(record)
                SaveChanges()
            Next
            BoolValue = True
        End If

        Return BoolValue
    End Function

    Public Function CopyEligibilitySchedule(ByVal SourceDate As Date, ByVal DestinationDate As Date) As Boolean
        Dim RecordsInserted As Integer

        RecordsInserted = Entities.CopyFoodProgramEligibility(SourceDate, DestinationDate)

        ' Returns True whenever the count from the context's CopyFoodProgramEligibility call is
        ' nonzero.
        Return (RecordsInserted <> 0)
    End Function
End Class
