''' <summary>
''' Gives rights-checked access to AgeBracket records and answers overlap queries for
''' AgeBracketValidator. Find and List require view rights and otherwise throw a
''' ModelValidationException with the SecurityValidations ErrorSummary; List sorts by MinAge.
''' </summary>
Public Class AgeBracketRepository
    Inherits EntityListRepository(Of AgeBracket)

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        Me.ObjectName = "SetupAgeBracketForm"
        Me.CannotAddMessage = "You do not have permission to add a new entry."
        Me.CannotDeleteMessage = "You do not have permission to delete entries."
        Me.CannotEditMessage = "You do not have permission to edit entries."
        Me.CannotViewMessage = "You do not have permission to view entries."
        Me.AgeBracketValidator = New AgeBracketValidator(Me)
        Me.PrimaryValidator = AgeBracketValidator
        Me.EntityGroup = "AgeBrackets"
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As AgeBracket
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return Entities.AgeBrackets.FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of AgeBracket)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return Entities.AgeBrackets.OrderBy(Function(n) n.MinAge).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Function AgeRangeOverlap(MinAge As Decimal, MaxAge As Decimal, ID As Integer) As Boolean
        ' A bracket clashes if the new MinAge lies in [MinAge, MaxAge) of another row, the new
        ' MaxAge lies strictly inside one, or the new range covers one; rows with the same ID are
        ' skipped so a record does not clash with itself. With 3–5 stored, 5–7 and 1–3 pass
        ' because brackets may share an endpoint, while 4–6 and 2–4 clash.
        Return (From e As AgeBracket In Entities.AgeBrackets
                Where ((MinAge >= e.MinAge And MinAge < e.MaxAge) Or
                    (MaxAge > e.MinAge And MaxAge < e.MaxAge) Or
                    (MinAge <= e.MinAge And MaxAge >= e.MaxAge)) And
                    ID <> e.ID).FirstOrDefault IsNot Nothing
    End Function

    Public AgeBracketValidator As AgeBracketValidator

End Class
