' Reads family-related records (income/fee histories, fee and invoice lists, notices, reminders,
' schools, social worker, specialists) by family or record ID through the repository's Entities
' context, and saves social worker edits. Only the two income/fee history reads check view rights;
' when rights are denied they throw a ModelValidationException carrying the security error
' summary. The other reads here make no rights check. The open-invoice notification combines two
' system options with the family's invoice list to return a day threshold or zero.
' UpdateSocialWorker checks division rights, then family restriction rights, and only then
' normalises the phone and saves.
Imports System.Runtime.CompilerServices
Imports System.Text.RegularExpressions
Imports System.Data.Entity
Imports CAREData.ModelValidation
Imports log4net
Partial Public Class FamilyRepository
    Inherits SecureRecordRepository(Of Family)

#Region "Fees/Fines/Incomes"

#Region "Incomes"

    ''' <summary>
    ''' The rights check runs before the query, so a denied caller never reaches the database.
    ''' FirstOrDefault returns Nothing when no history row has this ID.
    ''' </summary>
    Public Function FamilyIncomeFeeHistory(FamilyIncomeFeeHistoryID As Integer) As FamilyIncomeFeeHistory
        If IncomeFeeSecurityValidations.HasViewRights("You do you not have permission to view family income/fee data.") Then
            Return (From finc In Entities.FamilyIncomeFeeHistories
                    Where finc.ID = FamilyIncomeFeeHistoryID
                    Select finc).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(IncomeFeeSecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Include eager-loads the Family navigation on each returned row. An unknown family yields an
    ''' empty list, not Nothing.
    ''' </summary>
    Public Function FamilyIncomeFeeHistories(FamilyID As Integer) As List(Of FamilyIncomeFeeHistory)
        If IncomeFeeSecurityValidations.HasViewRights("You do you not have permission to view family income/fee data.") Then
            Return (From finc In Entities.FamilyIncomeFeeHistories.Include("Family")
                    Where finc.Family.ID = FamilyID
                    Select finc).ToList
        Else
            Throw New ModelValidation.ModelValidationException(IncomeFeeSecurityValidations.ErrorSummary)
        End If
    End Function

#End Region

#Region "Fees/Fines"

    Public Function FamilyFees_FeeList(FamilyID As Integer) As List(Of FamilyFee_FeeItem)
        Return Entities.FamilyFees_FeeList(FamilyID).ToList
    End Function
    Public Function GetFamilyFees_Fee(IncomeFeeId As Integer, FamilyID As Integer) As FamilyFee_FeeItem
        ' Runs the same FamilyFees_FeeList function as the method above, then filters on
        ' IncomeFeeID. It returns Nothing if the family has no item with that ID.
        Return Entities.FamilyFees_FeeList(FamilyID).Where(Function(x) x.IncomeFeeID = IncomeFeeId).FirstOrDefault
    End Function
#End Region

#Region "Family Fee"

    Public Function FamilyFees_FullFees(FamilyID As Integer) As List(Of FamilyFee_FullFeeItem)
        Return Entities.FamilyFees_FullFees(FamilyID).ToList
    End Function

    Public Function FamilyFees_Invoice(FamilyID As Integer) As List(Of FamilyFee_InvoiceItem)
        ' Passes 0 as the second argument, the same value FamilyFees_NonZeroInvoice uses by
        ' default. No balance filter is applied here, so zero-balance invoices are included.
        Return Entities.FamilyFees_Invoices(FamilyID, 0).ToList

    End Function

    Public Function FamilyFees_NonZeroInvoice(FamilyID As Integer, Optional IsPaymentPlanFrm As Integer = 0) As List(Of FamilyFee_InvoiceItem)
        ' Only zero balances are dropped, so negative balances stay; for example, balances 0, 50
        ' and -20 keep 50 and -20. Results are ordered by highest InvoiceID first, then by larger
        ' balance first among equal IDs.
        Return Entities.FamilyFees_Invoices(FamilyID, IsPaymentPlanFrm).Where(Function(e) e.Balance <> 0).OrderByDescending(Function(e) e.InvoiceID).ThenByDescending(Function(e) e.Balance).ToList()

    End Function

    Public Function FamilyFees_PaymentPlanDate(familyID As Integer) As Date?
        ' Returns Nothing when the function yields no row.
        Return Entities.Family_subFamilyFees_PaymentPlanDate(familyID).FirstOrDefault()

    End Function

#End Region

#End Region
    Public Function getOpenInvoicesOlderThanNotification() As Integer
        Dim dbUtil = New DatabaseUtilities(Entities.Connection)
        ' The option value passes through Utilities.DefaultIfEmpty with 0 as its second argument.
        ' displayOlderOpenInvoicesNotification treats only a result of exactly 1 as switched on.
        Return Utilities.DefaultIfEmpty(dbUtil.GetSystemOption("FamilyOpenInvoicesOlderThanNotification"), 0)

    End Function
    Public Function getDaysOfOlderOpenInvoices() As Integer
        Dim dbUtil = New DatabaseUtilities(Entities.Connection)
        Return Utilities.DefaultIfEmpty(dbUtil.GetSystemOption("MaxDaysOldOpenInvoiceDate"), 0)
    End Function

    ''' <summary>
    ''' Returns the configured day count only when the option is 1 and some invoice with a non-zero
    ''' balance is at least that old; otherwise it returns 0. For example, with the option at 1 and
    ''' MaxDaysOldOpenInvoiceDate at 30, an invoice owing 25 dated 40 days ago gives 30. If every
    ''' such invoice is only 10 days old, the result is 0.
    ''' </summary>
    Public Function displayOlderOpenInvoicesNotification(familyID As Integer) As Integer

        Dim DefaultvalueIfTrue As Integer = getOpenInvoicesOlderThanNotification()
        Dim DefaultvalueIfFalse As Integer = 0
        Dim noOfDays As Integer = 0
        If DefaultvalueIfTrue = 1 Then
            noOfDays = getDaysOfOlderOpenInvoices()
            ' Days is the whole-day part of the elapsed time, so an invoice 29.9 days old does not
            ' meet a 30-day threshold. The filter runs in memory over the list FamilyFees_Invoice
            ' already loaded.
            Dim selectedInvoice = FamilyFees_Invoice(familyID).AsQueryable.Where(Function(e) e.Balance <> 0 AndAlso (DateTime.Now.Subtract(e.InvoiceDate)).Days >= noOfDays).ToList
            If selectedInvoice.Count = 0 Then
                noOfDays = 0
            End If

        End If
        Return noOfDays

    End Function

#Region "Noa"
#Region "Noa Search"

#End Region
    Public Function FamilyNOA(ID As Integer) As FamilyNOA
        Return (From fn In Entities.FamilyNOAs.Include("Family")
                Where fn.ID = ID
                Select fn).FirstOrDefault()
    End Function

    Public Function FamilyNOAs(FamilyID As Integer) As List(Of FamilyNOA)
        ' Compile_ListFamilyNOAs runs on every call, before _ListFamilyNOAs_Compiled is invoked
        ' with the context and family ID.
        Compile_ListFamilyNOAs()
        Return _ListFamilyNOAs_Compiled(Entities, FamilyID).ToList
    End Function
#End Region

    Public Function FamilyReminder(ID As Integer) As FamilyReviewDate
        ' Eager-loads the Specialist on the returned reminder.
        Return (From fr In Entities.FamilyReviewDates.Include("Specialist")
                Where fr.ID = ID
                Select fr).FirstOrDefault()
    End Function
    Public Function FamilyReminders(familyID As Integer) As List(Of FamilyReviewDate)
        Return (From fr In Entities.FamilyReviewDates.Include("Specialist")
                Where fr.FamilyID = familyID
                Select fr).ToList

    End Function

#Region "Education"

    Public Function FamilySchool(ID As Integer) As FamilySchool
        Return (From fs In Entities.FamilySchools.Include("Family")
                Where fs.ID = ID
                Select fs).FirstOrDefault
    End Function
    Public Function FamilySchools(FamilyID As Integer) As List(Of FamilySchool)
        ' Orders by newest start date first, breaking ties by the latest stop date.
        Return (From fs In Entities.FamilySchools.Include("Family")
                Where fs.Family.ID = FamilyID
                Order By fs.StartDate Descending, fs.StopDate Descending
                Select fs).ToList
    End Function
#End Region

#Region "Social Worker"

    Public Function FamilySocialWorker(FamilyID As Integer) As FamilySocialWorker
        ' No ordering is applied, so if a family has several social worker rows, which one is
        ' returned is not fixed.
        Return (From fsw In Entities.FamilySocialWorkers
                Where fsw.Family.ID = FamilyID
                Select fsw).FirstOrDefault
    End Function

    ''' <summary>
    ''' The record's Family must be populated, since its DivisionID and ID are read. The division
    ''' check comes before the family restriction check, and each failure throws its own message
    ''' without saving.
    ''' </summary>
    Sub UpdateSocialWorker(familySocialWorkerRecord As FamilySocialWorker)

        'Determine if specialist user has edit rights to the updated record's division
        If SecurityValidations.CheckDivisionRights(UserID, familySocialWorkerRecord.Family.DivisionID, "Edit") Then
            'Determine if specialist user has edit rights to the updated record (based on family data restrictions)
            If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, familySocialWorkerRecord.Family.ID) Then
                ' Strips every non-digit character, so "(555) 123-4567" becomes "5551234567". A
                ' null phone stays null.
                familySocialWorkerRecord.Phone = If(familySocialWorkerRecord.Phone IsNot Nothing, Regex.Replace(familySocialWorkerRecord.Phone, "[^0-9]", ""), Nothing)

                ' Saving happens after normalisation, so only the digits-only phone is stored.
                SaveChanges()
            Else
                Throw New ModelValidationException("You do not have permission to edit data for this family.")

            End If

            'Specialist user not valid for division record is being added/edited
        Else
            Throw New ModelValidationException("You do not have permission to edit data for families outside of your division.")

        End If
    End Sub

#End Region

#Region "Specialist"

    Public Function FamilySpecialist(FamilySpecialistsID As Integer) As FamilySpecialist
        Return (From fs In Entities.FamilySpecialists
                Where fs.ID = FamilySpecialistsID
                Select fs).FirstOrDefault
    End Function

    Public Function FamilySpecialists(FamilyID As Integer) As List(Of FamilySpecialist)
        ' Eager-loads both the Family and the Specialist on each link row.
        Return (From fs In Entities.FamilySpecialists.Include("Family").Include("Specialist")
                Where fs.Family.ID = FamilyID
                Select fs).ToList
    End Function

#End Region

End Class
