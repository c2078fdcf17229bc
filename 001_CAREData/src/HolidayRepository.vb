' Data access for holidays: view-guarded reads, plus bulk creation of holiday rows from either a
' date range or a list of date strings, each new row copying the name and Federal flag from a
' template record. Federal holiday setup and copying to providers are handed to stored procedures
' run through DatabaseUtilities on the entity connection. Every public method except
' CopyFedsHolidays and CopyToAllProviders checks rights through SecurityValidations first, and
' throws ModelValidationException with its ErrorSummary when the user is refused.
Imports System.Data.SqlClient
Imports CAREData.ModelValidation

Public Class HolidayRepository
    Inherits EntityListRepository(Of Holiday)

        Public HolidayValidator As HolidayValidator

        ''' <summary>
        ''' Sets the permission messages and points PrimaryValidator at the same HolidayValidator
        ''' exposed publicly; Initialize is called only after every field above is assigned.
        ''' </summary>
        Public Sub New(ByRef EntityData As CAREEntities, Username As String)
            MyBase.New(EntityData, Username)
            CAREDataRepository = New CAREDataRepository(EntityData, Username)
            ObjectName = "SetupHolidayForm"
            CannotAddMessage = "You do not have permission to add a new entry."
            CannotDeleteMessage = "You do not have permission to delete entries."
            CannotEditMessage = "You do not have permission to edit entries."
            CannotViewMessage = "You do not have permission to view entries."
            HolidayValidator = New HolidayValidator(Me)
            PrimaryValidator = HolidayValidator
            EntityGroup = "Holidays"
            Initialize()
        End Sub

        ''' <summary>
        ''' Returns Nothing when no holiday has this ID; a user without view rights gets a
        ''' ModelValidationException instead of an empty result.
        ''' </summary>
        Public Overrides Function Find(id As Integer) As Holiday
            If SecurityValidations.HasViewRights(CannotViewMessage) Then
                Return (From i In Entities.Holidays
                        Where i.ID = id).FirstOrDefault
            Else
                Throw New ModelValidationException(SecurityValidations.ErrorSummary)
            End If
        End Function

        ''' <summary>
        ''' The id argument is ignored; every holiday is returned, latest date first.
        ''' </summary>
        Public Overrides Function List(Optional id As Integer = 0) As List(Of Holiday)
            If SecurityValidations.HasViewRights(CannotViewMessage) Then
                Return (From n In Entities.Holidays
                        Order By n.Date Descending).ToList
            Else
                Throw New ModelValidationException(SecurityValidations.ErrorSummary)
            End If
        End Function

    ''' <summary>
    ''' Adds one holiday for each day from record.Date up to and including stopdate, so a start of
    ''' day 1 and a stop of day 3 adds days 1, 2 and 3. record.Date must have a value. If stopdate
    ''' is before the start, nothing is added but the template is still returned; the template
    ''' itself is never added.
    ''' </summary>
    Public Function CreateRangedHolidays([record] As Holiday, stopdate As DateTime) As Holiday
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            If CustomPropertiesValidations.Validate([record]) Then
                Dim iDate = [record].Date.Value
                While iDate <= stopdate
                    Dim Holiday = New Holiday With {.Date = iDate, .Name = [record].Name, .Federal = [record].Federal}
                    Entities.AddToHolidays(Holiday)
                    ' SaveChanges runs once per day inside the loop, so each day is sent on its
                    ' own call rather than as one batch after the loop.
                    SaveChanges()
                    iDate = iDate.AddDays(1)
                End While
                Return [record]
            Else
                Throw New ModelValidationException(CustomPropertiesValidations.ErrorSummary)
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function CreateMultipleHolidays([record] As Holiday, lstDate As List(Of String)) As Holiday
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            If CustomPropertiesValidations.Validate([record]) Then
                Dim Created As Holiday = Nothing
                For Each iDate In lstDate
                    ' CDate parses each string using the current culture and throws if a string is
                    ' not a valid date.
                    Dim Holiday = New Holiday With {.Date = CDate(iDate), .Name = [record].Name, .Federal = [record].Federal}
                    Entities.AddToHolidays(Holiday)
                    SaveChanges()
                    Created = Holiday
                Next
                ' The record itself is not added; this returns the last holiday created, or
                ' Nothing when lstDate is empty.
                Return Created
            Else
                Throw New ModelValidationException(CustomPropertiesValidations.ErrorSummary)
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Runs the same procedure as CreateFedsHolidays, but with no parameters.
    ''' </summary>
    Public Sub CopyFedsHolidays()
        Dim DBU As New DatabaseUtilities(Entities.Connection)
        DBU.ExecuteProcedure("sinsFederalHolidays")
    End Sub

    Public Sub CopyToAllProviders()
        Dim DBU As New DatabaseUtilities(Entities.Connection)
        DBU.ExecuteProcedure("spCopyHolidaysToAllProviders")
    End Sub

    Public Sub CreateFedsHolidays(Dates As String, Year As Integer)
        If Not SecurityValidations.HasAddRights(CannotAddMessage) Then Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        Dim DBU As New DatabaseUtilities(Entities.Connection)
        ' Params(1) declares two slots in Visual Basic, one for each procedure argument.
        Dim Params(1) As SqlParameter
        Params(0) = New SqlParameter("@criHolidayDates", Dates)
        ' The year is converted by FixDataType as an int, with DBNull.Value passed to
        ' DefaultIfEmpty as the fallback.
        Params(1) = New SqlParameter("@criYear", Utilities.DefaultIfEmpty(Utilities.FixDataType(Year, SqlDbType.Int), DBNull.Value))

        DBU.ExecuteProcedure("sinsFederalHolidays", Params)
    End Sub


End Class
