' Holds family payment plan queue entries, checking the user's view or add rights before reading
' or building records. Reads go through the entity context, while voiding, posting, invoice
' adjustment and future-activity checks are handed to stored procedures. SetFamilyDivisionID
' refreshes familyDivisionID from the family in question; the constructor, Create, Update and
' Delete all call it before their other work. A PaymentPlanQueueValidator built around this
' repository is installed as the primary validator.
Imports CAREData.ModelValidation
Imports System.Data.SqlClient

Public Class FamilyPaymentPlanQueueRepository : Inherits EntityListRepository(Of FamilyPaymentPlanQueue)
    ''' <summary>
    ''' Public, so callers reach the same validator instance that is installed as PrimaryValidator
    ''' below.
    ''' </summary>
    Public PaymentPlanQueueValidators As PaymentPlanQueueValidator

    ''' <summary>
    ''' familyID defaults to Nothing, which for an Integer is 0; it becomes UserFamilyID and seeds
    ''' the division lookup.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String, Optional ByVal familyID As Integer = Nothing)
        MyBase.New(EntityData, Username)
        ObjectName = "FamilyPaymentPlanForm"
        CannotAddMessage = "You do not have permission to add a new family payment plan record."
        CannotDeleteMessage = "You do not have permission to delete family payment plan records."
        CannotEditMessage = "You do not have permission to edit family payment plan records."
        CannotViewMessage = "You do not have permission to view family payment plan records."

        ' The validator receives this repository before Initialize runs.
        PaymentPlanQueueValidators = New PaymentPlanQueueValidator(Me)
        PrimaryValidator = PaymentPlanQueueValidators
        EntityGroup = "FamilyPaymentPlans"

        UserFamilyID = familyID
        ' If no family has this ID, for example with the default 0, familyDivisionID keeps its
        ' earlier value.
        Call SetFamilyDivisionID(familyID)

        ' Called last, once ObjectName, the messages, the validator and EntityGroup are all set.
        Initialize()
    End Sub

    Public Overrides Function Find(ByVal id As Integer) As FamilyPaymentPlanQueue
        Dim record As FamilyPaymentPlanQueue

        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' FirstOrDefault yields Nothing when no queue entry has this ID, so callers must check
            ' for Nothing.
            record = (From e In Entities.FamilyPaymentPlanQueues Where e.ID = id Select e).FirstOrDefault
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        Return record
    End Function

    Public Overrides Function List(Optional ByVal familyID As Integer = Nothing) As List(Of FamilyPaymentPlanQueue)
        Dim records As List(Of FamilyPaymentPlanQueue)

        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Filters on the given family; calling with no argument filters on FamilyID = 0.
            records = (From e In Entities.FamilyPaymentPlanQueues Where e.FamilyID = familyID Select e).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        Return records
    End Function

    Public Function CustomizedList(ByVal familyID As Integer) As List(Of FamilyPaymentPlanItem)
        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        ' Rows from Family_lstPaymentPlan come back with the newest effective date first.
        Return (From e In Entities.Family_lstPaymentPlan(familyID, 0) Order By e.EffectiveDate Descending).ToList
    End Function

    Public Overrides Function [New]() As FamilyPaymentPlanQueue
        Dim newRecord As FamilyPaymentPlanQueue

        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            ' The record is only built in memory with Void cleared; nothing is saved until Create
            ' is called.
            newRecord = New FamilyPaymentPlanQueue With {.Void = False}
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        Return newRecord
    End Function

    Public Overrides Function Create(ByVal record As FamilyPaymentPlanQueue) As FamilyPaymentPlanQueue
        ' Takes the division from the record's own family before the base class creates the
        ' record.
        Call SetFamilyDivisionID(record.FamilyID)

        Return MyBase.Create(record)
    End Function

    ''' <summary>
    ''' Instead of removing the row, runs sfrmFamilyPaymentPlan_VoidPayment and returns its Result
    ''' field; an unknown ID returns False before any rights check.
    ''' </summary>
    Public Overloads Function Delete(ByVal ID As Integer) As Boolean
        Dim record = (From f In Entities.FamilyPaymentPlanQueues Where f.ID = ID).FirstOrDefault
        Dim familyIDToReturn As Integer = 0

        If record IsNot Nothing Then
            familyIDToReturn = record.FamilyID

            Call SetFamilyDivisionID(familyIDToReturn)

            ' Division rights are checked first, then the per-user data restriction for this ID;
            ' each failure throws its own message.
            If SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Delete") Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, ID) Then
                    Dim params As New List(Of SqlParameter)

                    params.Add(New SqlParameter("@criPaymentPlanID", ID))
                    params.Add(New SqlParameter("@criUserID", UserID))

                    Return New DatabaseUtilities(CAREDataRepository.Entities.Connection).ExecuteProcedureReturnField("sfrmFamilyPaymentPlan_VoidPayment", "Result", params.ToArray)
                Else
                    Throw New ModelValidationException("You do not have permission to delete data for this family.")
                End If
            Else
                Throw New ModelValidationException("You do not have permission to delete data for families outside of your division.")
            End If
        Else
            Return False
        End If
    End Function

    Public Overrides Function Update(ByVal record As FamilyPaymentPlanQueue) As FamilyPaymentPlanQueue
        Call SetFamilyDivisionID(record.FamilyID)

        Return MyBase.Update(record)
    End Function

    ''' <summary>
    ''' Posts a queued plan through sinsFamilyPaymentPlan along with the current user; success is
    ''' reported only when the procedure call returns 0.
    ''' </summary>
    Public Function post(ByVal ID As Integer) As Boolean
        Dim params As New List(Of SqlParameter)

        params.Add(New SqlParameter("@criPaymentPlanQueueID", ID))
        params.Add(New SqlParameter("@criUserID", UserID))

        Return New DatabaseUtilities(CAREDataRepository.Entities.Connection).ExecuteProcedure("sinsFamilyPaymentPlan", params.ToArray) = 0
    End Function

    ''' <summary>
    ''' Returns the single field produced by sfrmFamilyPaymentPlanQueue_FutureActivity for this
    ''' queue entry.
    ''' </summary>
    Public Function ValidateFutureActivity(ByVal ID As Integer) As Integer
        Dim params As New List(Of SqlParameter)

        params.Add(New SqlParameter("@criFamilyPaymentPlanQueueID", Utilities.DefaultIfEmpty(ID, 0)))

        Return New DatabaseUtilities(Entities.Connection).ExecuteProcedureReturnField("sfrmFamilyPaymentPlanQueue_FutureActivity", params.ToArray())
    End Function

    ''' <summary>
    ''' A missing family leaves familyDivisionID unchanged rather than clearing it.
    ''' </summary>
    Private Sub SetFamilyDivisionID(ByVal familyID As Integer)
        Dim family = (From f In Entities.Families Where f.ID = familyID).FirstOrDefault

        If family IsNot Nothing Then
            familyDivisionID = family.DivisionID
        End If
    End Sub

    ''' <summary>
    ''' Sends the plan, family, schedule, amount and user to
    ''' sfrmFamily_subPaymentPlan_InvoiceBalance, with all invoice IDs passed as one string; unlike
    ''' post, success here means a non-zero return.
    ''' </summary>
    Function Create_Adjust_Invoices(ByVal PaymentPlanID As Integer?, ByVal FamilyID As Integer?, ByVal NumberOfPayments As Integer?, ByVal StartDate As DateTime?, ByVal CreationDate As DateTime?, ByVal InvoiceIDs As String, ByVal TotalAmount As Decimal) As Boolean
        Dim params As New List(Of SqlParameter)

        params.Add(New SqlParameter("@criPaymentPlanID", PaymentPlanID))
        params.Add(New SqlParameter("@criFamilyID", FamilyID))
        params.Add(New SqlParameter("@criStartDate", StartDate))
        params.Add(New SqlParameter("@criCreationDate", CreationDate))
        params.Add(New SqlParameter("@criInvoiceIDList", InvoiceIDs))
        params.Add(New SqlParameter("@criNumberOfPayments", NumberOfPayments))
        params.Add(New SqlParameter("@criTotalAmount", TotalAmount))
        params.Add(New SqlParameter("@criUserID", UserID))

        Return New DatabaseUtilities(Entities.Connection).ExecuteProcedure("sfrmFamily_subPaymentPlan_InvoiceBalance", params.ToArray) <> 0
    End Function

    ''' <summary>
    ''' Reads the detail rows for one payment plan through FamilyPaymentPlan_lstDetail and returns
    ''' them as a list.
    ''' </summary>
    Function RequeryPaymentPlanDetail(ByVal PaymentPlanID As Integer) As List(Of FamilyPaymentPlan_lstDetail_Result)
        Return (From fpp In Entities.FamilyPaymentPlan_lstDetail(PaymentPlanID)).ToList
    End Function
End Class
