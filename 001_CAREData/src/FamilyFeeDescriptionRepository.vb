' Provides view-checked lookup and name-sorted listing of family fee descriptions, with a
' name-required validator set as the primary validator. Each read first checks view rights and
' throws ModelValidationException carrying the security error summary when they are refused.
Imports System.Collections.Generic
Imports System.Data.Entity.Core.Objects
Imports System.Linq
Imports CAREData.ModelValidation
Public Class FamilyFeeDescriptionRepository
    Inherits EntityListRepository(Of FamilyFeeDescription)

    Public FamilyFeeDescriptionValidator As FamilyFeeDescriptionValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ' These messages are the refusal texts for the security checks; only the view message is
        ' passed to a check in this class.
        ObjectName = "SetupFamilyFeeDescriptionForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        ' The validator receives this repository in its constructor and is registered as the
        ' primary validator before Initialize runs.
        FamilyFeeDescriptionValidator = New FamilyFeeDescriptionValidator(Me)
        Me.PrimaryValidator = FamilyFeeDescriptionValidator

        EntityGroup = "FamilyFeeDescriptionValidator"
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As FamilyFeeDescription
        If SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            ' Returns Nothing when no description has the given ID.
            Find = Entities.FamilyFeeDescriptions.FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional ByVal id As Integer = 0) As System.Collections.Generic.List(Of FamilyFeeDescription)
        If SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            ' Sorted by Name ascending, so "Annual" is listed before "Monthly".
            Return Entities.FamilyFeeDescriptions.OrderBy(Function(n) n.Name).ToList()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function


End Class
