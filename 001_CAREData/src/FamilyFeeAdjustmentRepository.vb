' Reads and writes family fee adjustment records through the shared entity context, with a rights
' check against the security object "FamilyFeeAdjustmentUtilityForm" before each create, edit,
' delete, view or new-item call. A failed check throws ModelValidationException carrying the
' validator's error summary. Single records go through Find, which Create, Delete and Edit reuse,
' so those calls also need view rights. Batch work over a division and optional filters runs as
' stored procedures (Calculate, Clear, Post) on the context's connection. ReturnDetail and
' FamilyList read result sets through context functions, passing the current UserID where the call
' takes it.
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.SqlClient
Imports CAREData.ModelValidation

Public Class FamilyFeeAdjustmentRepository
    Inherits SecureRecordRepository(Of FamilyFeeAdjustmentItem)

    ''' <summary>
    ''' CAREDataRepository is built on the same EntityData and Username, so both validators see the
    ''' same context as this repository. ObjectName must be assigned before Rights is looked up on
    ''' the next lines, because FindObjectRights is keyed by it.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "FamilyFeeAdjustmentUtilityForm"
        CannotAddMessage = "You do not have permission to add a new family fee history record."
        CannotDeleteMessage = "You do not have permission to delete family fee history records."
        CannotEditMessage = "You do not have permission to edit family fee history records."
        CannotViewMessage = "You do not have permission to view family fee history records."
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        CustomPropertiesValidations = New CustomPropertiesValidator(CAREDataRepository, ObjectName, "")
        ' Adding both validators to Validators exposes them to the base class's validation pass,
        ' not only to the explicit checks below.
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
    End Sub

    Public Overrides Function Create(familyFeeAdjustment As FamilyFeeAdjustmentItem) As FamilyFeeAdjustmentItem
        If Not SecurityValidations.HasAddRights(CannotAddMessage, 0) Then Throw New ModelValidationException(SecurityValidations.ErrorSummary)

        ' Each new adjustment is stamped with the payment type whose Code is "05", and with the
        ' current UserID, whatever the caller set.
        familyFeeAdjustment.PaymentTypeID = (From pt In Entities.PaymentTypes Where pt.Code = "05").FirstOrDefault.ID
        familyFeeAdjustment.UserID = UserID

        Entities.AddObject("FamilyFeeAdjustmentItems", familyFeeAdjustment)

        Entities.SaveChanges()

        ' SaveChanges fills in the new ID, so reading the record back through Find returns it with
        ' Child and the billed rate type, care time and program loaded.
        Return Find(familyFeeAdjustment.ID)
    End Function

    Public Overrides Function Delete(familyFeeAdjustment As FamilyFeeAdjustmentItem) As Boolean
        If Not SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then Throw New ModelValidationException(SecurityValidations.ErrorSummary)

        ' The record is reloaded by ID so that the instance deleted is the one tracked by this
        ' context, not the caller's copy.
        Dim s As FamilyFeeAdjustmentItem = Find(familyFeeAdjustment.ID)

        Entities.DeleteObject(s)

        ' The number of rows written by SaveChanges is converted to the Boolean result, so any
        ' nonzero count returns True.
        Return Entities.SaveChanges()
    End Function

    Public Function List(familyID As Integer?) As List(Of FamilyFeeAdjustmentItem)
        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then Throw New ModelValidationException(SecurityValidations.ErrorSummary)

        ' Related rows are loaded eagerly in the same query, so callers can read Family, Division,
        ' Child and the billed RateType, CareTime and Program without another round trip.
        Dim ffa As IQueryable(Of FamilyFeeAdjustmentItem) = DirectCast(Entities.FamilyFeeAdjustmentItems, ObjectQuery(Of FamilyFeeAdjustmentItem)).Include("Family").
                                                                             Include("Family.Division").
                                                                             Include("Child").
                                                                             Include("RateTypeBilled").
                                                                             Include("CareTimeBilled").
                                                                             Include("ProgramBilled")

        ' A Nothing familyID skips the filter and lists every family's adjustments.
        If familyID.HasValue Then ffa = ffa.Where(Function(f) f.FamilyID = familyID)

        ' Results are sorted by the family's primary last name, then first name, then StartDate
        ' and StopDate.
        Return (From s In ffa Order By s.Family.PrimaryLastName, s.Family.PrimaryFirstName, s.StartDate, s.StopDate).ToList
    End Function

    Public Function List(familyID As Integer?,
                         childID As Integer?,
                         divisionID As Integer?,
                         programID As Integer?,
                         specialistID As Integer?,
                         startDate As Date?,
                         stopDate As Date?) As List(Of FamilyFeeAdjustmentItem)
        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then Throw New ModelValidationException(SecurityValidations.ErrorSummary)

        Dim ffa As IQueryable(Of FamilyFeeAdjustmentItem) = DirectCast(Entities.FamilyFeeAdjustmentItems, ObjectQuery(Of FamilyFeeAdjustmentItem)).Include("Family").
                                                                             Include("Family.Division").
                                                                             Include("Child").
                                                                             Include("RateTypeBilled").
                                                                             Include("CareTimeBilled").
                                                                             Include("ProgramBilled")

        ' Each supplied filter narrows the query further, so all of them must match. A filter left
        ' as Nothing places no limit.
        If familyID.HasValue Then ffa = ffa.Where(Function(f) f.FamilyID = familyID)
        If childID.HasValue Then ffa = ffa.Where(Function(c) c.ChildID = childID)
        ' Division is matched through the record's Family, not a column on the adjustment itself.
        If divisionID.HasValue Then ffa = ffa.Where(Function(d) d.Family.DivisionID = divisionID)
        If programID.HasValue Then ffa = ffa.Where(Function(p) p.ProgramID = programID)
        If specialistID.HasValue Then
        End If
        ' These two filters keep records whose span overlaps the requested window. For example,
        ' with a window of 1 Mar to 31 Mar, a record running 15 Feb to 10 Mar is kept, because its
        ' StopDate of 10 Mar is on or after 1 Mar and its StartDate of 15 Feb is on or before 31
        ' Mar.
        If startDate.HasValue Then ffa = ffa.Where(Function(ffe) ffe.StopDate >= startDate)
        If stopDate.HasValue Then ffa = ffa.Where(Function(ff) ff.StartDate <= stopDate)

        Return (From s In ffa Order By s.Family.PrimaryLastName, s.Family.PrimaryFirstName, s.StartDate, s.StopDate).ToList
    End Function

    Public Overrides Function Edit(id As Integer) As FamilyFeeAdjustmentItem
        ' Needs edit rights here. The Find call below also needs view rights.
        If Not SecurityValidations.HasEditRights(CannotEditMessage, 0) Then Throw New ModelValidationException(SecurityValidations.ErrorSummary)

        Return Find(id)
    End Function

    Public Overrides Function [New]() As FamilyFeeAdjustmentItem
        If Not SecurityValidations.HasAddRights(CannotAddMessage, 0) Then Throw New ModelValidationException(SecurityValidations.ErrorSummary)

        Return New FamilyFeeAdjustmentItem
    End Function

    Public Overloads Function [New](familyID As Integer) As FamilyFeeAdjustmentItem
        If Not SecurityValidations.HasAddRights(CannotAddMessage, 0) Then Throw New ModelValidationException(SecurityValidations.ErrorSummary)

        ' Returns an unsaved item with FamilyID already set, so a form can open preset for one
        ' family.
        Return New FamilyFeeAdjustmentItem With {.FamilyID = familyID}
    End Function

    ''' <summary>
    ''' Only the context is saved; the argument is not attached. Changes persist only when the item
    ''' is tracked by this context, as one returned by Edit or Find is.
    ''' </summary>
    Public Overrides Function Update(familyFeeAdjustment As FamilyFeeAdjustmentItem) As FamilyFeeAdjustmentItem
        If Not SecurityValidations.HasEditRights(CannotEditMessage, 0) Then Throw New ModelValidationException(SecurityValidations.ErrorSummary)

        Entities.SaveChanges()

        Return familyFeeAdjustment
    End Function

    Public Overrides Function Find(id As Integer) As FamilyFeeAdjustmentItem
        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then Throw New ModelValidationException(SecurityValidations.ErrorSummary)

        ' were looking for a new entry.
        If id = 0 Then Return (New FamilyFeeAdjustmentItem)

        ' An ID with no matching row yields Nothing. Unlike List, this query does not eagerly load
        ' Family or Division.
        Return (From s In DirectCast(Entities.FamilyFeeAdjustmentItems, ObjectQuery(Of FamilyFeeAdjustmentItem)).Include("Child").
                                                                                    Include("RateTypeBilled").
                                                                                    Include("CareTimeBilled").
                                                                                    Include("ProgramBilled") Where s.ID = id).FirstOrDefault
    End Function

    ''' <summary>
    ''' Sends the division and optional criteria to the spCalc procedure, together with the current
    ''' UserID.
    ''' </summary>
    Public Function Calculate(divisionID As Integer,
                              familyID As Integer?,
                              startDate As Date?,
                              stopDate As Date?,
                              childID As Integer?,
                              programID As Integer?,
                              programGroupID As Integer?,
                              specialistID As Integer?,
                              providerID As Integer?,
                              variable As Byte) As Boolean
        Dim Parmlist As New List(Of SqlParameter)

        Parmlist.Add(New SqlParameter("@criDivisionID", divisionID))
        Parmlist.Add(New SqlParameter("@criFamilyID", familyID))
        Parmlist.Add(New SqlParameter("@criStartDate", startDate))
        Parmlist.Add(New SqlParameter("@criStopDate", stopDate))
        Parmlist.Add(New SqlParameter("@criChildID", childID))
        Parmlist.Add(New SqlParameter("@criProgramID", programID))
        Parmlist.Add(New SqlParameter("@criProgramGroupID", programGroupID))
        Parmlist.Add(New SqlParameter("@criSpecialistID", specialistID))
        ' @criOption is always sent as 4 from this method. Clear and Post do not send it at all.
        Parmlist.Add(New SqlParameter("@criOption", CObj(4)))
        Parmlist.Add(New SqlParameter("@criUserID", UserID))
        Parmlist.Add(New SqlParameter("@criProviderID", providerID))
        Parmlist.Add(New SqlParameter("@criVariable", variable))

        Dim DBUtil As New DatabaseUtilities(Entities.Connection)

        ' The value from ExecuteProcedure is returned directly as the Boolean result.
        Return DBUtil.ExecuteProcedure("spCalc", Parmlist.ToArray)
    End Function

    Public Function ReturnDetail(divisionID As Integer,
                                 familyID As Integer?,
                                 startDate As Date?,
                                 stopDate As Date?,
                                 childID As Integer?,
                                 programID As Integer?,
                                 programGroupID As Integer?,
                                 specialistID As Integer?,
                                 providerID As Integer?,
                                 variable As Byte) As List(Of FamilyFeeAdjustmentDetailItem)

        ' Returns the detail rows produced by the context's FamilyFeeAdjustmentDetailList
        ' function, scoped to the current UserID passed as the last argument.
        Return Entities.FamilyFeeAdjustmentDetailList(
                divisionID,
                familyID,
                startDate,
                stopDate,
                childID,
                programID,
                programGroupID,
                providerID,
                specialistID,
                variable,
                UserID).ToList
    End Function

    Public Function FamilyList(famID As Integer?,
                               childID As Integer?,
                               divisionID As Integer?,
                               programID As Integer?,
                               programGroupID As Integer?,
                               specialistID As Integer?,
                               providerID As Integer?,
                               startDate As Date?,
                               stopDate As Date?) As List(Of FamilyFeeAdjustment_Families)

        ' Returns the families selected by the same kinds of criteria, through the
        ' FamilyFeeAdjustment_FamilyList context function. This call takes no UserID.
        Return Entities.FamilyFeeAdjustment_FamilyList(
                famID,
                childID,
                divisionID,
                programID,
                programGroupID,
                specialistID,
                providerID,
                startDate,
                stopDate).ToList
    End Function

    Public Function Clear(divisionID As Integer,
                           familyID As Integer?,
                           startDate As Date?,
                           stopDate As Date?,
                           childID As Integer?,
                           programID As Integer?,
                           programGroupID As Integer?,
                           specialistID As Integer?,
                           providerID As Integer?,
                           variable As Byte) As Boolean
        Dim Parmlist As New List(Of SqlParameter)

        Parmlist.Add(New SqlParameter("@criDivisionID", divisionID))
        Parmlist.Add(New SqlParameter("@criFamilyID", familyID))
        Parmlist.Add(New SqlParameter("@criStartDate", startDate))
        Parmlist.Add(New SqlParameter("@criStopDate", stopDate))
        Parmlist.Add(New SqlParameter("@criChildID", childID))
        Parmlist.Add(New SqlParameter("@criProgramID", programID))
        Parmlist.Add(New SqlParameter("@criProgramGroupID", programGroupID))
        Parmlist.Add(New SqlParameter("@criSpecialistID", specialistID))
        Parmlist.Add(New SqlParameter("@criUserID", UserID))
        Parmlist.Add(New SqlParameter("@criProviderID", providerID))
        Parmlist.Add(New SqlParameter("@criVariable", variable))

        Dim DBUtil As New DatabaseUtilities(Entities.Connection)

        ' True only when ExecuteProcedure returns 0.
        Return DBUtil.ExecuteProcedure("sfrmFamilyFeeAdjustmentUtility_Clear", Parmlist.ToArray) = 0
    End Function

    ''' <summary>
    ''' Runs spAR_InsertAdjustment with the batch criteria plus transactionDate, and returns True
    ''' only when ExecuteProcedure returns 0.
    ''' </summary>
    Public Function Post(divisionID As Integer,
                         familyID As Integer?,
                         startDate As Date?,
                         stopDate As Date?,
                         childID As Integer?,
                         programID As Integer?,
                         programGroupID As Integer?,
                         specialistID As Integer?,
                         providerID As Integer?,
                         variable As Byte,
                         transactionDate As Date?) As Boolean
        Dim Parmlist As New List(Of SqlParameter)

        Parmlist.Add(New SqlParameter("@criDivisionID", divisionID))
        Parmlist.Add(New SqlParameter("@criFamilyID", familyID))
        Parmlist.Add(New SqlParameter("@criStartDate", startDate))
        Parmlist.Add(New SqlParameter("@criStopDate", stopDate))
        Parmlist.Add(New SqlParameter("@criChildID", childID))
        Parmlist.Add(New SqlParameter("@criProgramID", programID))
        Parmlist.Add(New SqlParameter("@criProgramGroupID", programGroupID))
        Parmlist.Add(New SqlParameter("@criSpecialistID", specialistID))
        Parmlist.Add(New SqlParameter("@criProviderID", providerID))
        Parmlist.Add(New SqlParameter("@criVariable", variable))
        Parmlist.Add(New SqlParameter("@criUserID", UserID))
        Parmlist.Add(New SqlParameter("@criTransactionDate", transactionDate))

        Dim DBUtil As New DatabaseUtilities(Entities.Connection)

        Return DBUtil.ExecuteProcedure("spAR_InsertAdjustment", Parmlist.ToArray) = 0
    End Function

    Public Function FamilyName(familyID As Integer?) As String
        ' If familyID is Nothing, the comparison yields Nothing, which the If treats as false, so
        ' zero, negative or missing IDs all return an empty string.
        If familyID > 0 Then
            ' The name is built first name, then last name, so "Ann" and "Lee" give "Ann Lee". If
            ' no family has that ID, FirstOrDefault yields Nothing and the result is an empty
            ' string.
            Return If((From f In Entities.Families
                    Where f.ID = familyID).Select(Function(f) f.PrimaryFirstName & " " & f.PrimaryLastName).FirstOrDefault, "")

        Else
            Return ""
        End If
    End Function

    Public Function AccountingClosingDateOption() As Date
        Dim DBUtil As New DatabaseUtilities(Entities.Connection)

        ' Reads the "AccountClosingDate" system option from the database. When the helper yields
        ' Nothing, CDate returns the default Date value.
        Return CDate(Utilities.DefaultIfEmpty(DBUtil.GetSystemOption("AccountClosingDate"), Nothing))
    End Function
End Class
