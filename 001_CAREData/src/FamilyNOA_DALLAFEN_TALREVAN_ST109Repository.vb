' Gives permission-checked read access to family eligibility records linked to a family NOA. The
' constructor sets the permission messages, the entity group and a validator built around this
' repository, then calls Initialize last. Find and List check view rights first and throw a
' ModelValidationException with the security summary when refused.
Imports CAREData.ModelValidation

Public Class FamilyNOA_DALLAFEN_TALREVAN_ST109Repository
    Inherits EntityListRepository(Of CAREData.FamilyNOA_DALLAFEN_TALREVAN_ST109)
    Public FamilyNOA_DALLAFEN_TALREVAN_ST109Validator As FamilyNOA_DALLAFEN_TALREVAN_ST109Validator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        Me.ObjectName = "FamilyNOAEditForm"
        Me.CannotAddMessage = "You do not have permission to add a new family eligibility record."
        Me.CannotDeleteMessage = "You do not have permission to delete family eligibility records."
        Me.CannotEditMessage = "You do not have permission to edit family eligibility records."
        Me.CannotViewMessage = "You do not have permission to view family eligibility records."
        ' The validator gets a reference back to this repository and also becomes the
        ' PrimaryValidator, so both fields hold the same instance.
        Me.FamilyNOA_DALLAFEN_TALREVAN_ST109Validator = New CAREData.FamilyNOA_DALLAFEN_TALREVAN_ST109Validator(Me)
        Me.PrimaryValidator = Me.FamilyNOA_DALLAFEN_TALREVAN_ST109Validator
        Me.EntityGroup = "FamilyForm"
        Me.Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As CAREData.FamilyNOA_DALLAFEN_TALREVAN_ST109
        If SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            ' Returns Nothing when no record has this ID.
            Return Me.Entities.FamilyNOA_DALLAFEN_TALREVAN_ST109.Where(Function(e) e.ID = id).FirstOrDefault()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Overrides Function List(Optional familyNOAID As Integer = 0) As List(Of CAREData.FamilyNOA_DALLAFEN_TALREVAN_ST109)
        If SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            ' The filter is an exact match, so the default of 0 returns only records whose
            ' FamilyNOAID is 0, not every record.
            Return Me.Entities.FamilyNOA_DALLAFEN_TALREVAN_ST109.Where(Function(e) e.FamilyNOAID = familyNOAID).ToList()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function getDALLAFEN_TALREVAN_ST109DueDate(familyNOAID As Integer) As DateTime
        ' There is no ordering, so when several rows share one family NOA, the database decides
        ' which due date comes first.
        Return (From s In Entities.FamilyNOA_DALLAFEN_TALREVAN_ST109 Where s.FamilyNOAID = familyNOAID Select s.DueDate).FirstOrDefault
    End Function

End Class
