Imports CAREData.ModelValidation

''' <summary>
''' Repository for vacation templates on school tracks. Find, List and Delete throw a
''' ModelValidationException with the security error summary when the user lacks the matching right.
''' </summary>
Public Class SchoolTrackVacationTemplateRepository
    Inherits EntityListRepository(Of SchoolTrackVacationTemplate)

    Public SchoolTrackVacationTemplateValidator As SchoolTrackVacationTemplateValidator
    Public SchoolTrackVacationRepository As SchoolTrackVacationRepository

    ''' <summary>
    ''' Keep the object name, permission messages, validator and entity group assignments ahead of
    ''' Initialize().
    ''' </summary>
    Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)

        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        SchoolTrackVacationRepository = CAREDataRepository.SchoolTrackVacationRepository()

        ObjectName = "TemplateSchoolTrackVacationForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        ' The validator gets this repository so its overlap rule can query other templates through
        ' DateRangeOverlap.
        SchoolTrackVacationTemplateValidator = New SchoolTrackVacationTemplateValidator(Me)
        PrimaryValidator = SchoolTrackVacationTemplateValidator
        EntityGroup = "SchoolTrackVacationTemplates"

        Initialize()

    End Sub

    Overrides Function Find(id As Integer) As SchoolTrackVacationTemplate

        'If the calling user has View rights, then Find and return the record.
        'Otherwise, throw an error to say that View permission has been denied.
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.SchoolTrackVacationTemplates.FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Overrides Function List(Optional id As Integer = 0) As List(Of SchoolTrackVacationTemplate)
        'If the calling user has View rights, then return the List.
        'Otherwise, throw an error to say that View permission has been denied.
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.SchoolTrackVacationTemplates.OrderByDescending(Function(e) e.StartDate).ToList()
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Function ListBySchoolTemplateTrackID(TemplateID As Integer) As List(Of SchoolTrackVacationTemplate)
        ' A TemplateID of zero or less returns every template, newest start date first.
        If TemplateID > 0 Then
            Return Entities.SchoolTrackVacationTemplates.Where(Function(e) e.SchoolTrackTemplateID = TemplateID).OrderByDescending(Function(e) e.StartDate).ToList()
        Else
            Return Entities.SchoolTrackVacationTemplates.OrderByDescending(Function(e) e.StartDate).ToList()
        End If
    End Function

    ''' <summary>
    ''' Linked vacation records are bulk-deleted by template ID before the template row itself is
    ''' removed.
    ''' </summary>
    Overrides Function Delete(record As SchoolTrackVacationTemplate) As Boolean
        Dim deletionResults As Boolean

        'If the calling user has Delete rights, then delete the record
        'and return true (success) or false (failure).
        'Otherwise, throw an error to say that Delete permission has been denied.
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then

            ' Delete any linked records.
            Entities.SchoolTrackVacation_BulkDelete(record.ID)

            ' Delete the record.
            Entities.DeleteObject(record)
            ' Returns True only when SaveChanges wrote at least one change; zero changes gives
            ' False.
            deletionResults = (Entities.SaveChanges() <> 0)
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        Return deletionResults

    End Function

    ''' <summary>
    ''' True when a school track's vacation was made from this vacation template.
    ''' </summary>
    Public Function HasSchoolWithVacationTempalte(SchoolTrackVacationTemplateID As Integer) As Boolean
        Return (Entities.SchoolTrackVacations.FirstOrDefault(Function(e) e.SchoolTrackVacationTemplateID = SchoolTrackVacationTemplateID) IsNot Nothing)
    End Function

    ''' <summary>
    ''' Returns True when another template on the same track shares at least one day with the range.
    ''' Both ends are inclusive, so a range ending on the day another starts counts as overlapping.
    ''' </summary>
    Public Function DateRangeOverlap(StartDate As String, StopDate As String, ID As Integer, TemplateSchoolTrackID As Integer) As Boolean

        ' An empty start becomes Date.MinValue and matches any existing stop date. An empty stop
        ' becomes Date.MinValue and matches only rows with no start date.
        Dim validStartDate As Date? = If(StartDate = "", Date.MinValue, CDate(StartDate))
        Dim validStopDate As Date? = If(StopDate = "", Date.MinValue, CDate(StopDate))

        Dim overlappingVacations As Boolean = False
        If validStartDate.HasValue And validStopDate.HasValue Then

            ' Excluding the record's own ID keeps an edited template from overlapping itself.
            ' Existing rows with no start or stop date are treated as open on that side.
            overlappingVacations = (From e In Entities.SchoolTrackVacationTemplates
                                    Where (e.SchoolTrackTemplateID = TemplateSchoolTrackID And
                                e.ID <> ID) And
                                 (e.StartDate <= validStopDate Or (e.StartDate = Nothing)) And
                                 (e.StopDate >= validStartDate Or (e.StopDate = Nothing))).ToList.Count > 0

        End If


        Return overlappingVacations

    End Function

End Class
