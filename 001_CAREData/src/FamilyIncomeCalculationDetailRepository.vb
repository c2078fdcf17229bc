' Gives permission-checked access to income calculation detail records, each tied to a parent
' FamilyIncomeCalculation. The constructor sets the permission messages, validator and entity
' group on the inherited repository before it calls Initialize. Find and List check view rights
' first and throw the security error summary when the check fails. ClearAll builds on List and the
' inherited Delete.
Imports System
Imports System.Collections.Generic
Imports System.Linq

Public Class FamilyIncomeCalculationDetailRepository
    Inherits EntityListRepository(Of FamilyIncomeCalculationDetail)

    ' child repositories for navigation properties
    Private FamilyIncomeCalculationRepository As FamilyIncomeCalculationRepository

    ' validations
    Private FamilyIncomeCalculationDetailValidations As FamilyIncomeCalculationDetailValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)

        MyBase.New(EntityData, Username)

        ' child repositories
        Me.FamilyIncomeCalculationRepository = Me.CAREDataRepository.FamilyIncomeCalculationRepository()

        Me.ObjectName = "FamilyIncomeFeeForm"
        Me.CannotAddMessage = "You do not have permission to add a new family income calc detail record."
        Me.CannotDeleteMessage = "You do not have permission to delete family income calc detail records."
        Me.CannotEditMessage = "You do not have permission to edit family income calc detail records."
        Me.CannotViewMessage = "You do not have permission to view family income calc detail records."

        Me.FamilyIncomeCalculationDetailValidations = New FamilyIncomeCalculationDetailValidator(Me)
        Me.PrimaryValidator = Me.FamilyIncomeCalculationDetailValidations
        Me.EntityGroup = "FamilyIncomeCalculationDetails"

        ' Called only after PrimaryValidator and EntityGroup are assigned, so both are set before
        ' the inherited setup runs.
        Me.Initialize()

    End Sub

    ''' <summary>
    ''' Deletes every detail of one parent calculation, one Delete per record. Because List checks
    ''' view rights, a user without them gets an exception before anything is deleted, and a parent
    ''' with no details leaves nothing to do.
    ''' </summary>
    Public Sub ClearAll(parentId As Integer)

        Dim familyIncomeCalculationDetails = List(parentId)

        For Each detail In familyIncomeCalculationDetails

            Delete(detail)

        Next

    End Sub

    Public Overrides Function Find(id As Integer) As FamilyIncomeCalculationDetail

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then

            ' Include loads the parent calculation along with the detail, and FirstOrDefault gives
            ' Nothing when no detail has this ID.
            Return (From e In Me.Entities.FamilyIncomeCalculationDetails.Include("FamilyIncomeCalculation")
                    Where e.ID = id
                    Select e).FirstOrDefault()
        Else

            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)

        End If

    End Function

    Public Overrides Function List(Optional parentId As Integer = 0) As List(Of FamilyIncomeCalculationDetail)

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Filters on the parent calculation's ID, so the default parentId of 0 matches only
            ' details whose calculation ID is 0.
            Return (From e In Me.Entities.FamilyIncomeCalculationDetails.Include("FamilyIncomeCalculation")
                    Where e.FamilyIncomeCalculation.ID = parentId
                    Select e).ToList()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If


    End Function

    ''' <summary>
    ''' Loads the calculation with the given ID and follows tlnkFamilyIncome, FamilyIncomeFeeHistory
    ''' and Family to set familyDivisionID to that family's division. If no calculation matches,
    ''' familyDivisionID keeps its value.
    ''' </summary>
    Private Sub SetFamilyDivisionID(FamilyIncomeCalculationID As Integer)

        Dim familyIncomeCalculation = (From f In Me.Entities.FamilyIncomeCalculations.Include("FamilyIncome")
                                       Where f.ID = FamilyIncomeCalculationID).FirstOrDefault()

        If familyIncomeCalculation IsNot Nothing Then

            familyDivisionID = familyIncomeCalculation.tlnkFamilyIncome.FamilyIncomeFeeHistory.Family.DivisionID

        End If

    End Sub

End Class
