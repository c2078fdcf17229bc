' Wraps the family fee queue in permission checks before it reaches the Entity Framework context
' or stored procedures. The constructor looks up the rights for this form and builds the
' validators, and most public methods check the view, add, edit or delete right first, throwing
' ModelValidationException with the validator's ErrorSummary if it is missing. The two List
' overloads build a query one filter at a time and sort it by family name and then by dates. Clear
' and Submit first ask GetDivision which divisions their filter would touch, then require
' ValidateDivision to pass for all of them before running their stored procedure.
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.SqlClient
Imports System.Data.Entity.Core.Objects

Public Class FamilyFeeQueueRepository
    Inherits SecureRecordRepository(Of FamilyFeeQueueItem)

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)

        ' Set before the validators below, which are built from this repository.
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "FamilyFeeQueueForm"

        CannotAddMessage = "You do not have permission to add a new family fee queue record."
        CannotDeleteMessage = "You do not have permission to delete family fee queue records."
        CannotEditMessage = "You do not have permission to edit family fee queue records."
        CannotViewMessage = "You do not have permission to view family fee queue records."

        ' ObjectName must already be set here, because the rights are looked up by that name; the
        ' SecurityValidator on the next line is built from these rights.
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")

        ' Registered with the base class's Validators list so both validators run alongside any
        ' the base already holds.
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)

    End Sub

#Region "Create / Read / Update / Delete / Find"
    Public Overrides Function Create(familyFeeQueue As FamilyFeeQueueItem) As FamilyFeeQueueItem

        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            ' The payment type is always overwritten with the one whose Code is "05", whatever the
            ' caller set. If no such row exists, FirstOrDefault gives Nothing and reading .ID
            ' throws.
            familyFeeQueue.PaymentTypeID = Entities.PaymentTypes.Where(Function(pt) pt.Code = "05").FirstOrDefault.ID
            familyFeeQueue.UserID = UserID
            Entities.AddObject("FamilyFeeQueueItems", familyFeeQueue)
            Entities.SaveChanges()
            ' Re-reads the saved row through Find so the result carries its related entities. Find
            ' also checks view rights, and the insert is already committed when that check runs.
            Return Find(familyFeeQueue.ID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function Delete(familyFeeQueue As FamilyFeeQueueItem) As Boolean

        If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then

            ' Only the ID of the passed item is used: the row is reloaded so the checks below see
            ' the stored FamilyID and division. The code assumes the ID exists.
            Dim dbFeeQueue As FamilyFeeQueueItem = Find(familyFeeQueue.ID)

            Dim divisionID As New List(Of Integer)
            divisionID.Add(dbFeeQueue.Family.DivisionID)

            ' Three gates in order: the general delete right, the delete right for the family's
            ' division, then the user's data-restriction rights for that family.
            If ValidateDivision(divisionID, "Delete") Then

                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, dbFeeQueue.FamilyID) Then
                    Entities.DeleteObject(dbFeeQueue)
                    Dim result = Entities.SaveChanges()
                    ' True when SaveChanges reports at least one affected entry.
                    Return result <> 0
                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to delete this family.")
                End If

            Else

                Throw New ModelValidation.ModelValidationException("You do not have permission to delete data for families outside of your division.")

            End If

        Else

            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)

        End If

    End Function

    Public Function List(familyID As Integer?) As List(Of FamilyFeeQueueItem)

        If SecurityValidations.HasViewRights(CannotViewMessage) Then

            ' Include eager-loads these related entities in the same query. The query is not run
            ' until ToList.
            Dim objQuery = Entities.FamilyFeeQueueItems.Include("Family").Include("Family.Division").Include("Child").
                Include("RateType").Include("CareTime").Include("Program")

            ' With no familyID, every queue item is returned.
            If familyID.HasValue Then
                objQuery = objQuery.Where(Function(f) f.FamilyID = familyID)
            End If

            objQuery = objQuery.OrderBy(Function(ln) ln.Family.PrimaryLastName).ThenBy(Function(fn) fn.Family.PrimaryFirstName).
                ThenBy(Function(s) s.StartDate).ThenBy(Function(sd) sd.StopDate)

            Return objQuery.ToList

        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Function List(familyID As Integer?, childID As Integer?, divisionID As Integer?, programID As Integer?, specialistID As Integer?, providerID As Integer?, startDate As Date?, stopDate As Date?) As List(Of FamilyFeeQueueItem)

        If SecurityValidations.HasViewRights(CannotViewMessage) Then

            ' Unlike the single-argument overload, this one also loads Provider.
            Dim objQuery = Entities.FamilyFeeQueueItems.Include("Family").Include("Provider").Include("Family.Division").Include("Child").
                Include("RateType").Include("CareTime").Include("Program")

            ' A filter is added only when Utilities.DefaultIfEmpty(id, 0) is positive, so a zero
            ' or negative ID skips it, and so does a missing ID given 0 as its default. Filters
            ' combine with AND.
            If Utilities.DefaultIfEmpty(familyID, 0) > 0 Then
                objQuery = objQuery.Where(Function(f) f.FamilyID = familyID)
            End If

            If Utilities.DefaultIfEmpty(childID, 0) > 0 Then
                objQuery = objQuery.Where(Function(c) c.ChildID = childID)
            End If

            If Utilities.DefaultIfEmpty(divisionID, 0) > 0 Then
                objQuery = objQuery.Where(Function(d) d.Family.DivisionID = divisionID)
            End If

            If Utilities.DefaultIfEmpty(programID, 0) > 0 Then
                objQuery = objQuery.Where(Function(p) p.ProgramID = programID)
            End If

            If Utilities.DefaultIfEmpty(specialistID, 0) > 0 Then
                ' Keeps items whose family has at least one FamilySpecialists row for this
                ' specialist.
                objQuery = objQuery.Where(Function(fs) fs.Family.FamilySpecialists.Where(Function(s) s.SpecialistID = specialistID).FirstOrDefault IsNot Nothing)
            End If

            If Utilities.DefaultIfEmpty(providerID, 0) > 0 Then
                objQuery = objQuery.Where(Function(p) p.ProviderID = providerID)
            End If

            If startDate.HasValue Then
                ' With the check below, this keeps items whose StartDate–StopDate range overlaps
                ' the requested range. For example, with 1 Mar to 31 Mar, an item from 15 Feb to 5
                ' Mar is kept (5 Mar >= 1 Mar and 15 Feb <= 31 Mar), while one starting 1 Apr is
                ' dropped.
                objQuery = objQuery.Where(Function(ffe) ffe.StopDate >= startDate)
            End If

            If stopDate.HasValue Then
                objQuery = objQuery.Where(Function(ff) ff.StartDate <= stopDate)
            End If

            objQuery = objQuery.OrderBy(Function(ln) ln.Family.PrimaryLastName).ThenBy(Function(fn) fn.Family.PrimaryFirstName).
                ThenBy(Function(s) s.StartDate).ThenBy(Function(sd) sd.StopDate)

            Return objQuery.ToList

        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function Edit(id As Integer) As FamilyFeeQueueItem

        ' Edit needs the edit right here, and Find also needs the view right.
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            Return Find(id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function [New]() As FamilyFeeQueueItem

        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            ' Returns an unsaved instance. Nothing is stored until Create is called.
            Return New FamilyFeeQueueItem
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overloads Function [New](familyID As Integer) As FamilyFeeQueueItem

        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            ' Only FamilyID is preset. PaymentTypeID and UserID are filled in by Create.
            Return New FamilyFeeQueueItem With {.FamilyID = familyID}
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function Update(familyFeeQueue As FamilyFeeQueueItem) As FamilyFeeQueueItem

        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            ' SaveChanges commits every pending change tracked by the shared context, not only
            ' this item. The argument is never attached, so its edits persist only if it is the
            ' instance the context is already tracking, for example one got from Edit or Find.
            Entities.SaveChanges()
            Return familyFeeQueue
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function Find(id As Integer) As FamilyFeeQueueItem

        If SecurityValidations.HasViewRights(CannotViewMessage) Then

            ' ID 0 gives a blank, untracked item rather than a query.
            If id = 0 Then
                Return New FamilyFeeQueueItem
            Else

                ' Gives Nothing when no row has the ID. This include set omits Family.Division and
                ' Provider.
                Return Entities.FamilyFeeQueueItems.Include("Child").Include("Family").Include("RateType").Include("CareTime").Include("Program").Where(Function(s) s.ID = id).FirstOrDefault

            End If

        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Runs the same ten criteria as Clear and Submit, but through a division-list procedure. It
    ''' checks no rights itself and returns the DivisionID column of the first result table in the
    ''' order the procedure returns it.
    ''' </summary>
    Public Function GetDivision(familyID As Integer?, childID As Integer?, divisionID As Integer?, programID As Integer?, specialistID As Integer?, providerID As Integer?, startDate As Date?, stopDate As Date?, invoiceDate As Date?) As List(Of Integer)

        Dim dbParameters As New List(Of SqlParameter)
        dbParameters.Add(New SqlParameter("@criFamilyID", familyID))
        dbParameters.Add(New SqlParameter("@criChildID", childID))
        dbParameters.Add(New SqlParameter("@criDivisionID", divisionID))
        dbParameters.Add(New SqlParameter("@criProgramID", programID))
        dbParameters.Add(New SqlParameter("@criSpecialistID", specialistID))
        dbParameters.Add(New SqlParameter("@criStartDate", startDate))
        dbParameters.Add(New SqlParameter("@criStopDate", stopDate))
        ' @criUserID is always sent as DBNull, here and in Clear and Submit.
        dbParameters.Add(New SqlParameter("@criUserID", DBNull.Value))
        dbParameters.Add(New SqlParameter("@criInvoiceDate", invoiceDate))
        dbParameters.Add(New SqlParameter("@criProviderID", providerID))

        Dim databaseUtils As New DatabaseUtilities(CType(Entities.Connection, EntityConnection))
        Dim result As DataSet = databaseUtils.ExecuteProcedureReturnDataSet("sfrmFamilyFeeQueue_DivisionList", dbParameters.ToArray)

        Dim divisionList As New List(Of Integer)
        For Each row As DataRow In result.Tables(0).Rows
            divisionList.Add(row("DivisionID"))
        Next

        Return divisionList

    End Function

    Public Function ValidateDivision(divisionIDs As List(Of Integer), action As String) As Boolean

        Dim canSelect As Boolean = True
        For Each divisionID As Integer In divisionIDs
            ' And does not short-circuit, so CheckDivisionRights runs for every division even
            ' after one fails. For divisions {3, 7} with rights on 3 only, the result goes True,
            ' then True And False = False. An empty list returns True.
            canSelect = canSelect And SecurityValidations.CheckDivisionRights(UserID, divisionID, action)
        Next
        Return canSelect

    End Function

    ''' <summary>
    ''' No return type is declared, so callers receive the list from the function import typed as
    ''' Object.
    ''' </summary>
    Public Function FamilyList(famID As Integer?, childID As Integer?, divisionID As Integer?, programID As Integer?, specialistID As Integer?, providerID As Integer?, startDate As Date?, stopDate As Date?)

        If SecurityValidations.HasViewRights(CannotViewMessage) Then

            Return Entities.FamilyFeeQueue_FamilyList(famID, childID, divisionID, programID, specialistID, providerID, startDate, stopDate).ToList

        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Function Clear(familyID As Integer?, childID As Integer?, divisionID As Integer?, programID As Integer?, specialistID As Integer?, providerID As Integer?, startDate As Date?, stopDate As Date?, invoiceDate As Date?) As Boolean

        If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then

            ' The divisions are found from the same criteria that the delete procedure gets below,
            ' so the division check covers exactly the families the delete targets. If no
            ' divisions come back, the check passes and the procedure still runs.
            Dim divisionList As List(Of Integer) = GetDivision(familyID, childID, divisionID, programID, specialistID, providerID, startDate, stopDate, invoiceDate)
            If ValidateDivision(divisionList, "Delete") Then

                Dim dbParameters As New List(Of SqlParameter)
                dbParameters.Add(New SqlParameter("@criFamilyID", familyID))
                dbParameters.Add(New SqlParameter("@criChildID", childID))
                dbParameters.Add(New SqlParameter("@criDivisionID", divisionID))
                dbParameters.Add(New SqlParameter("@criProgramID", programID))
                dbParameters.Add(New SqlParameter("@criSpecialistID", specialistID))
                dbParameters.Add(New SqlParameter("@criStartDate", startDate))
                dbParameters.Add(New SqlParameter("@criStopDate", stopDate))
                dbParameters.Add(New SqlParameter("@criUserID", DBNull.Value))
                dbParameters.Add(New SqlParameter("@criInvoiceDate", invoiceDate))
                dbParameters.Add(New SqlParameter("@criProviderID", providerID))

                Dim databaseUtils As New DatabaseUtilities(CType(Entities.Connection, EntityConnection))
                Dim result As Integer = databaseUtils.ExecuteProcedure("sdelFamilyFeeQueue", dbParameters.ToArray)
                ' True only when ExecuteProcedure returns 0.
                Return result = 0

            Else

                Throw New ModelValidation.ModelValidationException("You do not have permission to delete data for families outside of your division.")

            End If

        Else

            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)

        End If

    End Function

    Public Function Submit(familyID As Integer?, childID As Integer?, divisionID As Integer?, programID As Integer?, specialistID As Integer?, providerID As Integer?, startDate As Date?, stopDate As Date?, invoiceDate As Date) As Boolean

        ' Submission is gated by the add right on the fee history form, not by this form's rights,
        ' because the procedure writes ledger data rather than queue rows.
        Dim familyFeeHistoryRights As SecurityRight = SecurityRepository.FindObjectRights("FamilyFeeHistoryForm")
        If familyFeeHistoryRights.CanAdd Then
            ' Unlike Clear, invoiceDate here is a plain Date, so it is always sent with a value.
            Dim divisionList As List(Of Integer) = GetDivision(familyID, childID, divisionID, programID, specialistID, providerID, startDate, stopDate, invoiceDate)

            ' Division rights are checked for the "Add" action because the procedure adds data for
            ' those families.
            If ValidateDivision(divisionList, "Add") Then

                Dim dbParameters As New List(Of SqlParameter)
                dbParameters.Add(New SqlParameter("@criFamilyID", familyID))
                dbParameters.Add(New SqlParameter("@criChildID", childID))
                dbParameters.Add(New SqlParameter("@criDivisionID", divisionID))
                dbParameters.Add(New SqlParameter("@criProgramID", programID))
                dbParameters.Add(New SqlParameter("@criSpecialistID", specialistID))
                dbParameters.Add(New SqlParameter("@criStartDate", startDate))
                dbParameters.Add(New SqlParameter("@criStopDate", stopDate))
                dbParameters.Add(New SqlParameter("@criUserID", DBNull.Value))
                dbParameters.Add(New SqlParameter("@criInvoiceDate", invoiceDate))
                dbParameters.Add(New SqlParameter("@criProviderID", providerID))

                Dim databaseUtils As New DatabaseUtilities(CType(Entities.Connection, EntityConnection))
                Dim result As Integer = databaseUtils.ExecuteProcedure("spAR_InsertLedger", dbParameters.ToArray)
                ' As in Clear, success means ExecuteProcedure returned 0.
                Return result = 0

            Else

                Throw New ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")

            End If

        Else
            Throw New ModelValidation.ModelValidationException("You do not have rights for fee submission.")
        End If

    End Function

    Public Function FamilyName(familyID As Integer?) As String

        Dim result As String
        ' A missing, zero or negative ID skips the query.
        If familyID.HasValue AndAlso familyID > 0 Then

            ' With familyID known to be set, the comparison is a plain ID match; If turns a null
            ' comparison into False. Gives "First Last", or an empty string when no family has
            ' that ID.
            result = If(Entities.Families.Where(Function(f) If(f.ID = familyID, False)).Select(Function(f) f.PrimaryFirstName & " " & f.PrimaryLastName).FirstOrDefault, "")
        Else
            result = ""
        End If

        Return result

    End Function

    Public Function AccountingClosingDateOption() As DateTime
        Dim databaseUtils As New DatabaseUtilities(CType(Entities.Connection, EntityConnection))
        ' If the option is empty, Nothing is returned, which becomes the default DateTime value.
        Return Utilities.DefaultIfEmpty(databaseUtils.GetSystemOption("AccountClosingDate"), Nothing)
    End Function

    Public Function PopulateInvoiceDateOption() As Integer
        Dim databaseUtils As New DatabaseUtilities(CType(Entities.Connection, EntityConnection))
        ' Falls back to 0 when the system option is empty.
        Return Utilities.DefaultIfEmpty(databaseUtils.GetSystemOption("DefaultInvoiceDate"), 0)
    End Function

#End Region


End Class
