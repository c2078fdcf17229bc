' Gives permission-checked access to FamilyIncomeCalculation records, each linked to a family
' income through FamilyIncomeID. The constructor sets the permission messages, the validator and
' the entity group on the inherited repository, then calls Initialize. Each public query checks
' view rights first, throws the security error summary on failure, and eagerly loads
' tlnkFamilyIncome.
Imports System
Imports System.Collections.Generic
Imports System.Linq

Public Class FamilyIncomeCalculationRepository
    Inherits EntityListRepository(Of FamilyIncomeCalculation)

    ' child repositories for navigation properties
    Private FamilyIncomeRepository As FamilyIncomeRepository

    ' validations
    Private FamilyIncomeCalculationValidations As FamilyIncomeCalculationValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)

        MyBase.New(EntityData, Username)

        ' child repositories
        Me.FamilyIncomeRepository = Me.CAREDataRepository.FamilyIncomeRepository()

        Me.ObjectName = "FamilyIncomeFeeForm"
        Me.CannotAddMessage = "You do not have permission to add a new family income calc record."
        Me.CannotDeleteMessage = "You do not have permission to delete family income calc records."
        Me.CannotEditMessage = "You do not have permission to edit family income calc records."
        Me.CannotViewMessage = "You do not have permission to view family income calc records."

        Me.FamilyIncomeCalculationValidations = New FamilyIncomeCalculationValidator(Me)
        Me.PrimaryValidator = Me.FamilyIncomeCalculationValidations
        Me.EntityGroup = "FamilyIncomeCalculationsTemp"
        Me.Initialize()

    End Sub

    ''' <summary>
    ''' Looks up by the parent family income's ID rather than the calculation's own ID, and returns
    ''' the first match or Nothing. The query has no ordering, so if several calculations share that
    ''' family income, it does not fix which one comes first.
    ''' </summary>
    Public Function FindByFamilyIncomeTempID(id As Integer) As FamilyIncomeCalculation

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then

            Return (From e In Me.Entities.FamilyIncomeCalculations.Include("tlnkFamilyIncome")
                    Where e.FamilyIncomeID = id
                    Select e).FirstOrDefault()
        Else

            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)

        End If


    End Function

    ''' <summary>
    ''' Same lookup as FindByFamilyIncomeTempID, but keyed on the calculation's own ID.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As FamilyIncomeCalculation

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then

            Return (From e In Me.Entities.FamilyIncomeCalculations.Include("tlnkFamilyIncome")
                    Where e.ID = id
                    Select e).FirstOrDefault()
        Else

            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)

        End If


    End Function

    Public Overrides Function List(Optional parentId As Integer = 0) As List(Of FamilyIncomeCalculation)

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Here parentId is a FamilyIncomeID, whereas the detail repository's List takes a
            ' calculation ID.
            Return (From e In Me.Entities.FamilyIncomeCalculations.Include("tlnkFamilyIncome")
                    Where e.FamilyIncomeID = parentId
                    Select e).ToList()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If


    End Function

    ''' <summary>
    ''' Loads the family income with the given ID and sets familyDivisionID from its fee history's
    ''' family. When no family income matches, familyDivisionID is left unchanged.
    ''' </summary>
    Private Sub SetFamilyDivisionID(familyIncomeID As Integer)

        Dim familyIncome = (From f In Me.Entities.FamilyIncomes.Include("FamilyIncomeFeeHistory")
                            Where f.ID = familyIncomeID).FirstOrDefault()

        If familyIncome IsNot Nothing Then

            familyDivisionID = familyIncome.FamilyIncomeFeeHistory.Family.DivisionID

        End If


    End Sub


End Class
