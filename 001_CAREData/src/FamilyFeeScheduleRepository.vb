' Gives permission-checked access to family fee schedule rows, each loaded with its fee
' description, plus bulk operations on a whole schedule identified by description ID and effective
' date. The constructor sets the security object name and denial messages, attaches the validator
' and calls Initialize on the base. Find, List and ListByEffectiveDate check view rights first,
' and throw with the security error summary when rights are denied. The delete, copy and date
' lookups go straight to the data context.
Imports System.Data.Entity
Imports CAREData.ModelValidation

Public Class FamilyFeeScheduleRepository
    Inherits EntityListRepository(Of FamilyFeeSchedule)
    Public FamilyFeeScheduleValidator As FamilyFeeScheduleValidator

    ''' <summary>
    ''' Constructor.
    ''' </summary>
    ''' <param name="EntityData">Entity Data References.</param>
    ''' <param name="username">Username of the user attempting to add.</param>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)

        ' Instantiate the core concrete class that provides management of 
        ' core entity type meta-data within the database.
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupFamilyFeeForm"
        Me.CannotAddMessage = "You do not have permission to add a new entry."
        Me.CannotDeleteMessage = "You do not have permission to delete entries."
        Me.CannotEditMessage = "You do not have permission to edit entries."
        Me.CannotViewMessage = "You do not have permission to view entries."

        ' The validator is built around this repository and then registered as the base class's
        ' primary validator.
        FamilyFeeScheduleValidator = New FamilyFeeScheduleValidator(Me)
        PrimaryValidator = FamilyFeeScheduleValidator

        EntityGroup = "FamilyFeeSchedules"
        Me.Initialize()

    End Sub

    ''' <summary>
    ''' Find a specific entry
    ''' </summary>
    ''' <param name="id">Primary Key ID of the entry to return.</param>
    Public Overrides Function Find(ByVal id As Integer) As FamilyFeeSchedule
        Dim entity As FamilyFeeSchedule
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' FirstOrDefault returns Nothing when no row has this ID.
            entity = Entities.FamilyFeeSchedules.Include("FamilyFeeDescription").Where(Function(i) i.ID = id).FirstOrDefault
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return entity
    End Function

    ''' <summary>
    ''' Here id is a fee description ID, not a row ID. A Size of 0, which is also the omitted
    ''' default, matches every family size. For example, Size 3 returns only the rows for a family
    ''' of 3. An omitted EffectiveDate is Date.MinValue and matches only rows stored with that date.
    ''' </summary>
    Public Function ListByEffectiveDate(Optional ByVal id As Integer = 0,
                                                   Optional ByVal EffectiveDate As Date = Nothing,
                                                   Optional ByVal Size As Integer = Nothing) As List(Of FamilyFeeSchedule)

        Dim items As List(Of FamilyFeeSchedule)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            items = Entities.FamilyFeeSchedules.Include("FamilyFeeDescription") _
                    .Where(Function(e) e.EffectiveDate = EffectiveDate And e.FamilyFeeDescriptionID = id _
                                       And (e.FamilySize = Size Or Size = 0)) _
                    .OrderBy(Function(n) n.FamilyFeeDescription.Name) _
                    .ThenByDescending(Function(d) d.EffectiveDate) _
                    .ThenBy(Function(s) s.FamilySize) _
                    .ThenBy(Function(i) i.FamilyIncome) _
                    .ToList
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return items

    End Function

    ''' <summary>
    ''' List all entries
    ''' </summary>
    ''' <param name="id">Not used in this context.</param>
    Public Overrides Function List(Optional ByVal id As Integer = 0) As System.Collections.Generic.List(Of FamilyFeeSchedule)
        Dim items As List(Of FamilyFeeSchedule)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Sorting by description name groups each schedule together, with its newest effective
            ' date first.
            items = Entities.FamilyFeeSchedules.Include("FamilyFeeDescription") _
                    .OrderBy(Function(n) n.FamilyFeeDescription.Name) _
                    .ThenByDescending(Function(d) d.EffectiveDate) _
                    .ThenBy(Function(s) s.FamilySize) _
                    .ThenBy(Function(i) i.FamilyIncome) _
                    .ToList
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return items
    End Function

    ''' <summary>
    ''' Removes every row of one schedule and saves after each deletion. Returns True if at least
    ''' one row matched, and False (the Boolean default) when none did.
    ''' </summary>
    Public Function DeleteFeeSchedule(ByVal DescriptionID As Integer, ByVal EffectiveDate As Nullable(Of Date)) As Boolean
        Dim status As Boolean
        Dim familyFees = Entities.FamilyFeeSchedules _
            .Where(Function(e) e.FamilyFeeDescriptionID = DescriptionID _
                   And e.EffectiveDate = EffectiveDate).ToList
        If familyFees.Count > 0 Then
            For Each familyFee In familyFees
                Entities.DeleteObject(familyFee)
                SaveChanges()
            Next
            status = True
        End If
        Return status
    End Function

    Public Function CopyFeeSchedule(ByVal SourceDescriptionID As Integer, ByVal SourceDate As Date, ByVal DestinationDate As Date, ByVal DestinationDescriptionID As Integer) As Boolean
        ' The context function returns a count, and any nonzero count is reported as success.
        Dim count As Integer = Entities.CopyFamilyFee(SourceDate, DestinationDate, SourceDescriptionID, DestinationDescriptionID)
        Return count <> 0
    End Function

    Public Function GetEffectiveDate(ByVal DescriptionID As Integer) As Dictionary(Of String, String)
        Dim dates = Entities.FamilyFeeScheduleEffectiveDate(DescriptionID).ToList
        Dim dictionarydates As New Dictionary(Of String, String)
        For Each indate In dates
            ' The date is converted to text and used as both key and value. Dictionary.Add throws
            ' ArgumentException if the same date text appears twice.
            dictionarydates.Add(indate.EffectiveDate, indate.EffectiveDate)
        Next
        Return dictionarydates
    End Function

End Class
