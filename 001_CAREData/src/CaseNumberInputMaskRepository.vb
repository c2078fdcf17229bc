' Provides view-checked lookup and listing of case number input masks, with a validator that
' requires a numeric length set as the primary validator. A refused view check throws
' ModelValidationException carrying the security error summary instead of returning data.
Imports System.Collections.Generic
Imports System.Data.Entity.Core.Objects
Imports System.Linq
Imports CAREData.ModelValidation
Public Class CaseNumberInputMaskRepository
    Inherits EntityListRepository(Of CaseNumberInputMask)

    Public CaseNumberInputMaskValidator As CaseNumberInputMaskValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupCaseNumberInputMaskForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        ' Built with this repository and used as the primary validator for masks saved through it.
        CaseNumberInputMaskValidator = New CaseNumberInputMaskValidator(Me)
        Me.PrimaryValidator = CaseNumberInputMaskValidator

        EntityGroup = "CaseNumberInputMasks"
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As CaseNumberInputMask
        If SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            ' Returns Nothing when no mask has the given ID.
            Find = Entities.CaseNumberInputMasks.FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional ByVal id As Integer = 0) As System.Collections.Generic.List(Of CaseNumberInputMask)
        If SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            ' Sorted by Length ascending, so a mask of length 6 is listed before one of length 10.
            Return Entities.CaseNumberInputMasks.OrderBy(Function(n) n.Length).ToList()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

End Class
