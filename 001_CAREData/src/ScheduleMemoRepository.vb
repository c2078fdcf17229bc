Public Class ScheduleMemoRepository
    Inherits EntityListRepository(Of ScheduleMemo)
    Public ScheduleMemoValidator As ScheduleMemoValidator

    ''' <summary>
    ''' Constructor
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)

        ' Instantiate the core concrete class that provides management of 
        ' core entity type meta-data within the database.
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupScheduleMemoForm"
        Me.CannotAddMessage = "You do not have permission to add a new entry."
        Me.CannotDeleteMessage = "You do not have permission to delete entries."
        Me.CannotEditMessage = "You do not have permission to edit entries."
        Me.CannotViewMessage = "You do not have permission to view entries."

        ScheduleMemoValidator = New ScheduleMemoValidator(Me)
        PrimaryValidator = ScheduleMemoValidator

        EntityGroup = "ScheduleMemos"
        Me.Initialize()

    End Sub

    ''' <summary>
    ''' Find a specific entry
    ''' </summary>
    ''' <param name="id">Primary Key ID of the entry to return.</param>
    Public Overrides Function Find(ByVal id As Integer) As ScheduleMemo
        Dim entity As ScheduleMemo
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            entity = Entities.ScheduleMemos.Where(Function(i) i.ID = id).FirstOrDefault
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return entity
    End Function

    ''' <summary>
    ''' List all entries
    ''' </summary>
    ''' <param name="id">Not used in this context.</param>
    Public Overrides Function List(Optional ByVal id As Integer = 0) As System.Collections.Generic.List(Of ScheduleMemo)
        Dim items As List(Of ScheduleMemo)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            items = Entities.ScheduleMemos.ToList
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return items
    End Function

End Class
