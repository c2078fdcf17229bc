' Looks up family records and the data linked to them, for a repository of families that builds on
' a secured base repository. Some methods are direct LINQ queries over the Entities context, such
' as duplicate checks, name lookups and compliance records. The search methods call database
' routines on the context, load the full result into a list, and hand it back as an in-memory
' IQueryable. Children runs a chain of permission checks first and then chooses which related
' program data to load from a system option.
Imports System.Web
Imports CAREData.ModelValidation

Partial Public Class FamilyRepository
    Inherits SecureRecordRepository(Of Family)


    ''' <summary>
    ''' Returns every other family whose primary or secondary client ID equals the given value, so a
    ''' family being edited does not count as its own duplicate. An empty list means there is no
    ''' clash.
    ''' </summary>
    Public Function FindDuplicateGEARID(FamilyGEARSClientID As String, FamilyIDToExclude As Integer) As List(Of Family)
        Dim result
        result = (From e In Entities.Families
                  Where (FamilyGEARSClientID = e.PrimaryGEARSClientID OrElse FamilyGEARSClientID = e.SecondaryGEARSClientID) AndAlso e.ID <> FamilyIDToExclude).ToList()
        Return result
    End Function

    ''' <summary>
    ''' Finds children in other families whose client ID matches either client ID of this family.
    ''' Children of the family itself are excluded by the FamilyID filter.
    ''' </summary>
    Public Function FindDuplicateChildGEARID(family As Family) As List(Of Child)
        Dim result
        result = (From e In Entities.Children
                  Where (e.GEARSClientID = family.PrimaryGEARSClientID OrElse e.GEARSClientID = family.SecondaryGEARSClientID) AndAlso e.FamilyID <> family.ID).ToList()
        Return result
    End Function

    ''' <summary>
    ''' Matches first and last name exactly and returns only the first hit, or Nothing if there is
    ''' none. Callers get no count of how many families share the name.
    ''' </summary>
    Public Function FindDuplicateFamily(FamilyPrimaryFirstName As String, FamilyPrimaryLastName As String) As Family
        Dim result
        result = (From e In Entities.Families
                  Where FamilyPrimaryFirstName = e.PrimaryFirstName AndAlso FamilyPrimaryLastName = e.PrimaryLastName).FirstOrDefault
        Return result
    End Function

    ''' <summary>
    ''' The whole result is loaded with ToList before AsQueryable. Any Where or paging that callers
    ''' add later runs in memory on every row returned, not in the database.
    ''' </summary>
    Public Function Search(familyID As Integer?,
                                 familyName As String,
                                 PrimarySecondary As Short,
                                 caseNumber As String,
                                 SSN As String,
                                 phoneNumber As String,
                                 CellphoneNumber As String,
                                 email As String,
                                 streetAddress As String,
                                 city As String,
                                 state As String,
                                 zipCode As String,
                                 showTerminated As Short,
                                 termDateFrom As Date?,
                                 termDateTo As Date?,
                                 searchString As String,
                                 searchByFamilyID As Boolean,
                                 searchByFamilyName As Boolean,
                                 searchByCaseNumber As Boolean,
                                 searchBySSN As Boolean,
                                 searchByPhoneNumber As Boolean,
                                 searchByCellNumber As Boolean,
                                 searchByAddress As Boolean,
                                 searchByCity As Boolean,
                                 searchByState As Boolean,
                                 searchByZipCode As Boolean,
                                 limitByUser As Boolean,
                                 userID As Integer?) As IQueryable(Of SearchFamilyResult)
        Dim result As List(Of SearchFamilyResult)
        ' Arguments are positional and follow the routine's order, not this method's order.
        ' PrimarySecondary goes in before familyName, so any reordering here silently shifts the
        ' filters.
        result = Entities.SearchFamily(
                                      familyID,
                                      PrimarySecondary,
                                      familyName,
                                      caseNumber,
                                      SSN,
                                      phoneNumber,
                                      CellphoneNumber,
                                      email,
                                      streetAddress,
                                      city,
                                      state,
                                      zipCode,
                                      showTerminated,
                                      termDateFrom,
                                      termDateTo,
                                      searchString,
                                      searchByFamilyID,
                                      searchByFamilyName,
                                      searchByCaseNumber,
                                      searchBySSN,
                                      searchByPhoneNumber,
                                      searchByCellNumber,
                                      searchByAddress,
                                      searchByCity,
                                      searchByState,
                                      searchByZipCode,
                                      limitByUser,
                                      userID).ToList()
        Dim qrResult = result.AsQueryable
        Return qrResult
    End Function
    Public Function SearchNew(familyID As Integer?,
                                 familyName As String,
                                 caseNumber As String,
                                 SSN As String,
                                 phoneNumber As String,
                                 streetAddress As String,
                                 city As String,
                                 state As String,
                                 zipCode As String,
                                 showTerminated As Short,
                                 termDateFrom As Date?,
                                 termDateTo As Date?,
                                 searchString As String,
                                 searchByFamilyID As Boolean,
                                 searchByFamilyName As Boolean,
                                 searchByCaseNumber As Boolean,
                                 searchBySSN As Boolean,
                                 searchByPhoneNumber As Boolean,
                                 searchByAddress As Boolean,
                                 searchByCity As Boolean,
                                 searchByState As Boolean,
                                 searchByZipCode As Boolean,
                                 searchByEmail As Boolean,
                                 searchByCellNumber As Boolean,
                                 limitByUser As Boolean,
                                 userID As Integer?,
                                 pageNumber As Integer?,
                                 recordsPerPage As Integer?) As IQueryable(Of SearchFamilyResultNew)
        Dim result As List(Of SearchFamilyResultNew)
        ' The second argument is fixed at 1 instead of taking a caller value. The search flags
        ' also follow the routine's order: searchByCellNumber goes in right after
        ' searchByPhoneNumber, not in this method's parameter order.
        result = Entities.SearchFamilyNew(
                                      familyID,
                                      1,
                                      familyName,
                                      caseNumber,
                                      SSN,
                                      phoneNumber,
                                      streetAddress,
                                      city,
                                      state,
                                      zipCode,
                                      showTerminated,
                                      termDateFrom,
                                      termDateTo,
                                      searchString,
                                      searchByFamilyID,
                                      searchByFamilyName,
                                      searchByCaseNumber,
                                      searchBySSN,
                                      searchByPhoneNumber,
                                      searchByCellNumber,
                                      searchByAddress,
                                      searchByCity,
                                      searchByState,
                                      searchByZipCode,
                                      searchByEmail,
                                      limitByUser,
                                      userID,
                                      DefaultIfEmpty(pageNumber, 1),
                                      DefaultIfEmpty(recordsPerPage, 20)).ToList()
        Dim qrResult = result.AsQueryable
        Return qrResult
    End Function

    Public Function SearchEmployer(EmployerID As Integer?,
                                     EmployerName As String) As IQueryable(Of SearchEmployerResult)
        Dim result As List(Of SearchEmployerResult)

        ' Same load-then-wrap pattern as the family searches: the employer routine runs once and
        ' its rows are held in memory.
        result = Entities.SearchEmployer(EmployerID, EmployerName).ToList()
        Dim qrResult = result.AsQueryable
        Return qrResult
    End Function
    ''' <summary>
    ''' Unlike the searches, this returns a deferred query, so nothing runs until the caller
    ''' enumerates it. The match is a prefix on the primary last name, sorted by last name and then
    ''' first name.
    ''' </summary>
    Public Function SearchByLastName(LastName As String) As IQueryable(Of Family)
        Dim query
        query = From familyRecord In Entities.Families
                Where familyRecord.PrimaryLastName.StartsWith(LastName)
                Order By familyRecord.PrimaryLastName, familyRecord.PrimaryFirstName Select familyRecord
        Return query
    End Function


    ''' <summary>
    ''' Each denial returns an empty list rather than an error, so callers cannot tell "no children"
    ''' from "no access". The only exception is a family ID that does not exist, which throws with
    ''' the child validation summary.
    ''' </summary>
    Public Function Children(familyID As Integer) As List(Of Child)
        Dim GEARSSource As Byte

        ' View rights for children are checked first, before any family data is read.
        If ChildSecurityValidations.HasViewRights("You do not have permission to view child records.", 0) Then

            Dim familyResult = (From f In Entities.Families Where f.ID = familyID Select f).FirstOrDefault
            If familyResult IsNot Nothing Then
                ' Division and data-restriction rights are both checked against the repository's
                ' UserID, using the found family's division and the requested family ID.
                If SecurityValidations.CheckDivisionRights(UserID, familyResult.DivisionID, "View") Then
                    If SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 0, familyID) Then
                        ' The ProgramSource system option decides where a child's program comes
                        ' from. It is converted into the Byte GEARSSource and passed on to
                        ' FindCurrentProgram below.
                        Dim GEARSSourceObj = New DatabaseUtilities(CType(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection)).GetSystemOption("ProgramSource")
                        GEARSSource = GEARSSourceObj
                        Dim qr As IQueryable(Of Child)
                        ' Value 2 loads schedules with their details and programs. Value 1 and
                        ' every other value load the ChildPrograms path, so an unknown option acts
                        ' like 1.
                        Select Case GEARSSource
                            Case 1
                                qr = Entities.Children.Include("ChildPrograms.Program")
                            Case 2
                                qr = Entities.Children.Include("Schedules.ScheduleDetails.Program")
                            Case Else
                                qr = Entities.Children.Include("ChildPrograms.Program")
                        End Select
                        ' Sorting by BirthDate descending puts the youngest child first.
                        Dim qrResult = (From f In qr Where f.FamilyID = familyID Order By f.BirthDate Descending).ToList
                        For Each childRecord In qrResult
                            ' Runs for each loaded child with the same source value, so it works
                            ' from the navigation path the Include above brought in.
                            childRecord.FindCurrentProgram(GEARSSource)
                        Next
                        Return qrResult
                    Else
                        Return New List(Of Child)
                    End If
                Else
                    Return New List(Of Child)
                End If
            Else
                Throw New ModelValidationException(ChildSecurityValidations.ErrorSummary)
            End If
        Else
            Return New List(Of Child)
        End If
    End Function

    Public Function ChildrenSchedules(familyID As Integer) As List(Of Schedule)
        ' Returns the schedules of every child in the family, with Child loaded so callers can
        ' read child details without another query.
        Return (From e In Entities.Schedules.Include("Child") Where e.Child.FamilyID = familyID).ToList
    End Function
    Public Function CheckOnAidCalWorks(familyId As Integer) As Boolean

        ' Returns True when the routine yields at least one row for the family, and False when it
        ' yields none.
        Return IIf(IsNothing(Entities.CheckOnAidCalWorks(familyId).FirstOrDefault), False, True)
    End Function
    Public Function IneligibilityMonthAfterCashAidTerm() As Integer
        Dim utilities = New DatabaseUtilities(CType(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))
        ' Reads the MonthsAfterCashAidTermDate option. DefaultIfEmpty falls back to 0 when the
        ' option has no value.
        Return DefaultIfEmpty(utilities.GetSystemOption("MonthsAfterCashAidTermDate"), 0)
    End Function

    Public Function FamilyCompliance(ID As Integer) As FamilyCompliance
        Dim repResult As FamilyCompliance

        ' Loads one compliance record with its tasks, each task's ComplianceTask and the
        ' Specialist, so callers can walk them without further queries. Returns Nothing when the
        ' ID is not found.
        repResult = (From fc In Entities.FamilyCompliances.Include("FamilyComplianceTasks.ComplianceTask").Include("Specialist").Include("FamilyComplianceTasks")
                     Where fc.ID = ID).FirstOrDefault
        Return repResult
    End Function
    Public Function FamilyCompliances(FamilyID As Integer) As List(Of FamilyCompliance)
        Dim repResult As List(Of FamilyCompliance)

        ' Same eager loading as the single-record lookup, but filtered through the Family
        ' navigation. It returns all compliance records for the family, or an empty list when
        ' there are none.
        repResult = (From fc In Entities.FamilyCompliances.Include("FamilyComplianceTasks.ComplianceTask").Include("FamilyComplianceTasks").Include("Specialist")
                     Where fc.Family.ID = FamilyID).ToList
        Return repResult
    End Function


End Class
