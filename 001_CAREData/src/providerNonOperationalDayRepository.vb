' Stores, reads and bulk-creates a provider's non-operational days. The create methods turn one
' template record into one row per classroom and/or per date, and the class also reaches
' federal-holiday and holiday-copy routines in the database. Find, the list methods and every
' create or copy method first check view or add rights through SecurityValidations; when a check
' fails they throw ModelValidationException carrying its ErrorSummary. The constructor builds the
' providerNonOperationDaysValidator at the end of the file and installs it as PrimaryValidator,
' which requires a provider and a date.
Imports System.Data.Entity.Core.Objects
Imports CAREData.ModelValidation

Public Class ProviderNonOperationalDayRepository
    Inherits EntityListRepository(Of ProviderNonOperationalDay)

    ''' <summary>
    ''' Holds the same validator instance that the constructor assigns to PrimaryValidator, so
    ''' validating through either name runs the same checks.
    ''' </summary>
    Public ProviderNonOperationDaysValidations As providerNonOperationDaysValidator


    ''' <summary>
    ''' providerID defaults to 0 and is stored as UserProviderID. Initialize is called only after
    ''' the object name, messages, validator and entity group have all been assigned.
    ''' </summary>
    Sub New(ByRef EntityData As CAREEntities, ByVal Username As String, Optional providerID As Integer = 0)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        Me.ObjectName = "Provider_subNonOperationalDaysForm"
        Me.CannotAddMessage = "You do not have permission to add a new provider non operational day record."
        Me.CannotDeleteMessage = "You do not have permission to delete provider non operational day records."
        Me.CannotEditMessage = "You do not have permission to edit provider non operational day records."
        Me.CannotViewMessage = "You do not have permission to view provider non operational day records."
        ' The validator is given this repository, which it keeps in a private field.
        ProviderNonOperationDaysValidations = New providerNonOperationDaysValidator(Me)
        Me.PrimaryValidator = ProviderNonOperationDaysValidations
        Me.EntityGroup = "ProviderNonOperationalDays"
        Me.UserProviderID = providerID
        Me.Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As ProviderNonOperationalDay
        If Me.SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' DirectCast to ObjectQuery makes the string-based Include available, so Classroom and
            ' ProviderNonOperationalDayType load with the row. FirstOrDefault returns Nothing when
            ' no row has this id.
            Return (From e In DirectCast(Me.Entities.ProviderNonOperationalDays, ObjectQuery(Of ProviderNonOperationalDay)).Include("Classroom").Include("ProviderNonOperationalDayType")
                    Where e.ID = id
                    Select e).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' parentID is matched against ProviderID, so the default of 0 returns only rows whose
    ''' ProviderID is 0. The newest dates come first.
    ''' </summary>
    Public Overrides Function List(Optional parentID As Integer = 0) As List(Of ProviderNonOperationalDay)
        If Me.SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return (From e In DirectCast(Me.Entities.ProviderNonOperationalDays, ObjectQuery(Of ProviderNonOperationalDay)).Include("Classroom").Include("ProviderNonOperationalDayType")
                    Where e.ProviderID = parentID
                    Order By e.NonOperationalDate Descending
                    Select e).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' query has the form "start,end", and either side may be empty. For example, ",end" keeps only
    ''' rows dated on or before end. A query with no comma makes splitStrings(1) throw
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public Function ListByQuery(parentId As Integer, ByVal query As String) As List(Of ProviderNonOperationalDay)
        Dim provideranDateList = New List(Of ProviderNonOperationalDay)

        If Me.SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            If query <> "" Then
                Dim splitStrings As String() = query.Split(",")
                Dim startDate = splitStrings(0)
                Dim endDate = splitStrings(1)

                ' Only the provider filter runs in the database. The date bounds below are applied
                ' in memory to this loaded list, and they keep its descending order.
                provideranDateList = (From e In DirectCast(Me.Entities.ProviderNonOperationalDays, ObjectQuery(Of ProviderNonOperationalDay)).Include("Classroom").Include("ProviderNonOperationalDayType")
                                      Where e.ProviderID = parentId
                                      Order By e.NonOperationalDate Descending
                                      Select e).ToList

                If startDate <> "" Then
                    ' This compares a Date with a String, which relies on Visual Basic's implicit
                    ' conversion of startDate to a date. Both bounds are inclusive.
                    provideranDateList = provideranDateList.Where(Function(e) e.NonOperationalDate >= startDate).ToList
                End If

                If endDate <> "" Then
                    provideranDateList = provideranDateList.Where(Function(e) e.NonOperationalDate <= endDate).ToList
                End If

                Return provideranDateList

            Else

                ' With an empty query the result is the same as List(parentId).
                Return (From e In DirectCast(Me.Entities.ProviderNonOperationalDays, ObjectQuery(Of ProviderNonOperationalDay)).Include("Classroom").Include("ProviderNonOperationalDayType")
                        Where e.ProviderID = parentId
                        Order By e.NonOperationalDate Descending
                        Select e).ToList

            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Rights, custom-property validation and PrimaryValidator are checked in that order, and each
    ''' failure throws its own message. nonopdayrecord refers to the same object as record, so the
    ''' entry stamps below also change the caller's record.
    ''' </summary>
    Public Function CreateNonOpDays(ByVal record As ProviderNonOperationalDay, Optional lstClassroom As List(Of String) = Nothing) As ProviderNonOperationalDay

        Dim nonopdayrecord = New ProviderNonOperationalDay
        nonopdayrecord = record

        If Me.SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            If CustomPropertiesValidations.Validate(nonopdayrecord) Then
                If Me.PrimaryValidator.Validate(record) Then

                    ' The stamps are set only when the entity type exposes EntryUserID and
                    ' EntryDate.
                    If nonopdayrecord.GetType().GetProperty("EntryUserID") IsNot Nothing Then
                        nonopdayrecord.EntryUserID = Me.UserID
                    End If

                    If nonopdayrecord.GetType().GetProperty("EntryDate") IsNot Nothing Then
                        nonopdayrecord.EntryDate = DateTime.Now
                    End If

                    ' With a classroom list, one new row is created per classroom ID string. The
                    ' copies do not carry the EntryUserID or EntryDate stamped above.
                    If Not lstClassroom Is Nothing Then
                        Dim copynonopdayrecord = New ProviderNonOperationalDay

                        For Each room In lstClassroom
                            copynonopdayrecord = New ProviderNonOperationalDay With {
                                .ProviderID = record.ProviderID,
                                .NonOperationalDate = record.NonOperationalDate,
                                .ClassroomID = room,
                                .Description = record.Description,
                                .TypeID = record.TypeID,
                                .NonOperationalPay = record.NonOperationalPay,
                                .NonOperationalDayReimbursed = DefaultIfEmpty(record.NonOperationalDayReimbursed, 0)
                            }
                            Me.Entities.AddToProviderNonOperationalDays(copynonopdayrecord)
                            ' Each row is saved on its own, so if a later save fails, the rooms
                            ' already saved stay in the database.
                            SaveChanges()
                        Next

                        ' Returns only the last copy. An empty list returns the unsaved blank
                        ' record created before the loop.
                        Return copynonopdayrecord

                    Else
                        Me.Entities.AddToProviderNonOperationalDays(nonopdayrecord)
                        SaveChanges()
                        ' Re-reads the row through Find so Classroom and the type are loaded. Find
                        ' checks view rights, so a user who may add but not view gets an exception
                        ' after the row is already saved.
                        Return Me.Find(nonopdayrecord.ID)

                    End If


                Else
                    Throw New ModelValidation.ModelValidationException(CreateExceptionMessage)
                End If
            Else
                Throw New ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Creates one row per day from record.NonOperationalDate through stopdate inclusive, times
    ''' each classroom if a list is given. For example, three days and two classrooms give six rows.
    ''' Only CustomPropertiesValidations runs here, not PrimaryValidator.
    ''' </summary>
    Public Function CreateRangedHolidays(ByVal record As ProviderNonOperationalDay, stopdate As DateTime, Optional lstClassroom As List(Of String) = Nothing) As ProviderNonOperationalDay

        If Me.SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            If CustomPropertiesValidations.Validate(record) Then

                Dim i As DateTime = record.NonOperationalDate
                Dim copynonopdayrecord As ProviderNonOperationalDay

                If Not lstClassroom Is Nothing Then

                    ' AddDays keeps the start's time of day, so the final day is included only if
                    ' that time is not later than stopdate's. A stopdate before the start creates
                    ' nothing and returns Nothing.
                    While i <= stopdate
                        For Each room In lstClassroom
                            copynonopdayrecord = New ProviderNonOperationalDay With {
                                .ProviderID = record.ProviderID,
                                .NonOperationalDate = i,
                                .ClassroomID = room,
                                .Description = record.Description,
                                .TypeID = record.TypeID,
                                .NonOperationalPay = record.NonOperationalPay,
                                .NonOperationalDayReimbursed = DefaultIfEmpty(record.NonOperationalDayReimbursed, 0)
                            }
                            Me.Entities.AddToProviderNonOperationalDays(copynonopdayrecord)
                            SaveChanges()
                        Next
                        ' The date advances after all classrooms for the current day have been
                        ' written.
                        i = i.AddDays(1)
                    End While

                    Return copynonopdayrecord

                Else
                    While i <= stopdate
                        copynonopdayrecord = New ProviderNonOperationalDay With {
                                .ProviderID = record.ProviderID,
                                .NonOperationalDate = i,
                                .ClassroomID = record.ClassroomID,
                                .Description = record.Description,
                                .TypeID = record.TypeID,
                                .NonOperationalPay = record.NonOperationalPay,
                                .NonOperationalDayReimbursed = DefaultIfEmpty(record.NonOperationalDayReimbursed, 0)
                            }
                        Me.Entities.AddToProviderNonOperationalDays(copynonopdayrecord)
                        SaveChanges()
                        i = i.AddDays(1)
                    End While

                    Return copynonopdayrecord

                End If

            Else
                Throw New ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Creates one row per date string, and per classroom when a list is given, so three dates and
    ''' two rooms give six rows. Each date string is converted to a date on assignment.
    ''' </summary>
    Public Function CreateMultipleHolidays(ByVal record As ProviderNonOperationalDay, lstDate As List(Of String), Optional lstClassroom As List(Of String) = Nothing) As ProviderNonOperationalDay

        If Me.SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            If CustomPropertiesValidations.Validate(record) Then
                Dim rangedHoliday As ProviderNonOperationalDay
                If Not lstClassroom Is Nothing Then

                    For Each datesentry In lstDate
                        For Each room In lstClassroom
                            rangedHoliday = New ProviderNonOperationalDay With {
                                .ProviderID = record.ProviderID,
                                .NonOperationalDate = datesentry,
                                .ClassroomID = room,
                                .Description = record.Description,
                                .TypeID = record.TypeID,
                                .NonOperationalPay = record.NonOperationalPay,
                                .NonOperationalDayReimbursed = DefaultIfEmpty(record.NonOperationalDayReimbursed, 0)
                            }

                            Me.Entities.AddToProviderNonOperationalDays(rangedHoliday)
                            SaveChanges()
                        Next
                    Next

                    ' Returns the last row created, or Nothing when lstDate or lstClassroom is
                    ' empty.
                    Return rangedHoliday

                Else
                    For Each datesentry In lstDate
                        rangedHoliday = New ProviderNonOperationalDay With {
                            .ProviderID = record.ProviderID,
                            .NonOperationalDate = datesentry,
                            .ClassroomID = record.ClassroomID,
                            .Description = record.Description,
                            .TypeID = record.TypeID,
                            .NonOperationalPay = record.NonOperationalPay,
                            .NonOperationalDayReimbursed = DefaultIfEmpty(record.NonOperationalDayReimbursed, 0)
                        }
                        Me.Entities.AddToProviderNonOperationalDays(rangedHoliday)
                        SaveChanges()
                    Next

                    Return rangedHoliday

                End If

            Else
                Throw New ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' The work is done entirely by the stored procedure. The Dates string is passed as given, and
    ''' Year, ProviderID and the current user pass through FixDataType and DefaultIfEmpty with
    ''' DBNull.Value as the fallback.
    ''' </summary>
    Public Sub CreateFedsHolidays(Dates As String, Year As Integer, ProviderID As Integer?)
        If Not Me.SecurityValidations.HasAddRights(CannotAddMessage, 0) Then Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        Dim db As New DatabaseUtilities(Me.Entities.Connection)
        ' params(3) declares four elements, indexes 0 to 3, one for each procedure argument.
        Dim params(3) As SqlClient.SqlParameter
        params(0) = New SqlClient.SqlParameter("@criHolidayDates", Dates)
        params(1) = New SqlClient.SqlParameter("@criYear", DefaultIfEmpty(FixDataType(Year, SqlDbType.Int), DBNull.Value))
        params(2) = New SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(ProviderID, SqlDbType.Int), DBNull.Value))
        params(3) = New SqlClient.SqlParameter("@criUserID", DefaultIfEmpty(FixDataType(Me.UserID, SqlDbType.Int), DBNull.Value))
        db.ExecuteProcedure("sinsFederalHolidaysAsNonOpDays", params)
    End Sub


    Public Function CopyHolidays(providerId As Integer, holidayStartDate As Date, holidayStopDate As Date, classroomId As Integer, Pay As Integer)
        If Me.SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            ' Pay is turned into a Boolean: 0 gives False and any other value gives True. The
            ' method returns whatever the context function returns.
            Return Entities.CopyHolidaysToProviderNonOperationalDays(providerId, holidayStartDate, holidayStopDate, classroomId, Pay <> 0)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Reads the system option with 0 as the fallback. Unlike the create methods, it checks no
    ''' rights.
    ''' </summary>
    Public Function MaxnonOpSysOpt() As Integer
        Dim db As New DatabaseUtilities(Me.Entities.Connection)
        Return DefaultIfEmpty(db.GetSystemOption("MaximumProviderNonOPDays"), 0)
    End Function

    Public Function LimitnonOpDaysOption() As Byte
        Dim db As New DatabaseUtilities(Me.Entities.Connection)
        ' The fallback Nothing becomes 0 once it is returned as a Byte.
        Return DefaultIfEmpty(db.GetSystemOption("LimitationOnOnOpDaysWhenExceedMax"), Nothing)
    End Function
End Class

Public Class providerNonOperationDaysValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ProviderNonOperationalDay)

    Private repository As ProviderNonOperationalDayRepository
    Private recordToValidate As ProviderNonOperationalDay

    ''' <summary>
    ''' The validation list holds two not-empty checks, one for ProviderID and one for
    ''' NonOperationalDate, each with its own message.
    ''' </summary>
    Sub New(ByRef repository As ProviderNonOperationalDayRepository)

        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("ProviderID", "You must select a provider."))
        Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("NonOperationalDate", "You must enter a date."))

    End Sub


    Public Function Validate(ByRef entityToValidate As ProviderNonOperationalDay) As Boolean Implements ICustomEntityValidator(Of ProviderNonOperationalDay).Validate
        ' IsValid is reset on every call, so a result from an earlier record does not carry over
        ' to this one.
        IsValid = True

        Me.recordToValidate = entityToValidate
        ' Every validation runs even after one fails, so all failing checks are evaluated, not
        ' just the first.
        For Each v As ValidationBase In Me.Validations
            If Not v.Validate(Me.recordToValidate) Then Me.IsValid = False
        Next

        Return Me.IsValid

    End Function

End Class
