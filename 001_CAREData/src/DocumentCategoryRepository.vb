''' <summary>
''' Gives permission-checked lookup and listing of document categories over the shared CAREEntities
''' context, with DocumentCategoryValidator as its primary validator. Find and List both first ask
''' SecurityValidations for view rights, and when those are refused they throw a
''' ModelValidationException carrying its error summary.
''' </summary>
Public Class DocumentCategoryRepository
    Inherits EntityListRepository(Of DocumentCategory)
    Public DocumentCategoryValidator As DocumentCategoryValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupDocumentCategoryForm"
        Me.CannotAddMessage = "You do not have permission to add a new entry."
        Me.CannotDeleteMessage = "You do not have permission to delete entries."
        Me.CannotEditMessage = "You do not have permission to edit entries."
        Me.CannotViewMessage = "You do not have permission to view entries."
        ' The validator receives this repository, and Initialize is called only once it and the
        ' other settings are in place.
        DocumentCategoryValidator = New DocumentCategoryValidator(Me)
        PrimaryValidator = DocumentCategoryValidator
        EntityGroup = "DocumentCategories"
        Call Initialize()
    End Sub

    Public Overrides Function Find(ByVal id As Integer) As DocumentCategory
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Find = (From i In Entities.DocumentCategories
                    Where i.ID = id).FirstOrDefault()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function List(Optional id As Integer = Nothing) As List(Of DocumentCategory)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Categories are returned sorted by Name.
            List = (From n In Entities.DocumentCategories
                    Order By n.Name).ToList()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

End Class
