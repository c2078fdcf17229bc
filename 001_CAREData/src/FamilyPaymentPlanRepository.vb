' Provides data access for family payment plans, with each read or write gated by rights checks on
' the shared SecurityValidations object. Reads go through Entity Framework queries or mapped
' database functions, while voiding a plan and rebalancing its invoices go to stored procedures
' through DatabaseUtilities. The family's division is cached in familyDivisionID by
' SetFamilyDivisionID, which the constructor, Create, Update and Delete each call before their
' rights-dependent work, so the cached division follows the family of the record in hand.
Imports CAREData.ModelValidation.Validations
Imports System.IO
Imports System.Data.SqlClient
Imports System.Data.Entity
Imports System.Linq.Expressions

Public Class FamilyPaymentPlanRepository
    Inherits EntityListRepository(Of FamilyPaymentPlan)
    ''' <summary>
    ''' Exposed so callers can reach the same validator object that the constructor installs as
    ''' PrimaryValidator.
    ''' </summary>
    Public PaymentPlanValidators As PaymentPlanValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String, Optional ByVal familyID As Integer = 0)
        MyBase.New(EntityData, Username)
        ObjectName = "FamilyPaymentPlanForm"
        CannotAddMessage = "You do not have permission to add a new family payment plan record."
        CannotDeleteMessage = "You do not have permission to delete family payment plan records."
        CannotEditMessage = "You do not have permission to edit family payment plan records."
        CannotViewMessage = "You do not have permission to view family payment plan records."
        PaymentPlanValidators = New PaymentPlanValidator(Me)
        Me.PrimaryValidator = PaymentPlanValidators
        EntityGroup = "FamilyPaymentPlans"
        UserFamilyID = familyID
        ' Runs before Initialize so familyDivisionID already holds this family's division, if the
        ' family exists.
        SetFamilyDivisionID(familyID)
        Call Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As FamilyPaymentPlan
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Returns Nothing when no plan has this ID; a missing view right throws instead of
            ' returning.
            Return Entities.FamilyPaymentPlans.Where(Function(e) e.ID = id).Select(Function(e) e).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional familyID As Integer = 0) As List(Of FamilyPaymentPlan)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Filters on an exact FamilyID match, so the default of 0 only returns plans stored
            ' with FamilyID 0.
            Return Entities.FamilyPaymentPlans.Where(Function(e) e.FamilyID = familyID).Select(Function(e) e).ToList()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function


    Public Function CustomizedList(familyID As Integer) As List(Of FamilyPaymentPlanItem)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Reads through the mapped Family_lstPaymentPlan function, with the second argument
            ' fixed at 0, and puts the latest EffectiveDate first.
            Return Entities.Family_lstPaymentPlan(familyID, 0).OrderByDescending(Function(e) e.EffectiveDate).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function [New]() As FamilyPaymentPlan
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            ' The record is only built in memory with Void set to False; nothing is added to the
            ' context until Create is called.
            Return New FamilyPaymentPlan With {.Void = False}
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function Create(ByVal record As FamilyPaymentPlan) As FamilyPaymentPlan
        ' Refreshes familyDivisionID from the record's own family so the base call runs with that
        ' division rather than the constructor's.
        SetFamilyDivisionID(record.FamilyID)
        Return MyBase.Create(record)
    End Function

    ''' <summary>
    ''' Plans are voided through a stored procedure rather than removed, and the return value is the
    ''' procedure's Result field. An unknown ID skips every check and returns False without
    ''' throwing.
    ''' </summary>
    Public Function Delete(ByVal ID As Integer) As Boolean
        Dim record As FamilyPaymentPlan = Entities.FamilyPaymentPlans.Where(Function(f) f.ID = ID).FirstOrDefault
        Dim voidStatus As Boolean = False
        Dim familyID As Integer = 0
        If Not record Is Nothing Then
            familyID = record.FamilyID
            SetFamilyDivisionID(familyID)
            ' Division rights are checked before the per-user data restriction, and each failure
            ' throws its own message.
            If SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Delete") Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, ID) Then
                    Dim params As New List(Of SqlParameter)
                    params.Add(New SqlParameter("@criPaymentPlanID", ID))
                    params.Add(New SqlParameter("@criUserID", UserID))
                    Dim databaseUtil As New DatabaseUtilities(CType(Me.CAREDataRepository.Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))
                    voidStatus = CBool(databaseUtil.ExecuteProcedureReturnField("sfrmFamilyPaymentPlan_VoidPayment", "Result", params.ToArray()))
                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to delete data for this family.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to delete data for families outside of your division.")
            End If
        End If
        Return voidStatus
    End Function

    Public Overrides Function Update(ByVal record As FamilyPaymentPlan) As FamilyPaymentPlan
        ' Same division refresh as Create, so edits are checked against the edited plan's family.
        SetFamilyDivisionID(record.FamilyID)
        Return MyBase.Update(record)
    End Function

    Private Sub SetFamilyDivisionID(familyID As Integer)
        Dim currentFamily As Family = Entities.Families.Where(Function(f) f.ID = familyID).FirstOrDefault
        ' When no family matches, such as an ID of 0 with no such row, the previously cached
        ' division is left as it was.
        If Not currentFamily Is Nothing Then
            familyDivisionID = currentFamily.DivisionID
        End If
    End Sub

    ''' <summary>
    ''' Passes every argument, plus the current UserID, to the invoice-balance procedure; InvoiceIDs
    ''' goes through as a single string. A non-zero result from ExecuteProcedure is reported as
    ''' True.
    ''' </summary>
    Public Function Create_Adjust_Invoices(PaymentPlanID As Integer?, FamilyID As Integer?, NumberOfPayments As Integer?, StartDate As Date?, CreationDate As Date?, InvoiceIDs As String, TotalAmount As Decimal) As Boolean
        Dim params As New List(Of SqlParameter)
        params.Add(New SqlParameter("@criPaymentPlanID", PaymentPlanID))
        params.Add(New SqlParameter("@criFamilyID", FamilyID))
        params.Add(New SqlParameter("@criStartDate", StartDate))
        params.Add(New SqlParameter("@criCreationDate", CreationDate))
        params.Add(New SqlParameter("@criInvoiceIDList", InvoiceIDs))
        params.Add(New SqlParameter("@criNumberOfPayments", NumberOfPayments))
        params.Add(New SqlParameter("@criTotalAmount", TotalAmount))
        params.Add(New SqlParameter("@criUserID", UserID))
        Dim databaseUtil As New DatabaseUtilities(CType(Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))
        Return databaseUtil.ExecuteProcedure("sfrmFamily_subPaymentPlan_InvoiceBalance", params.ToArray) <> 0
    End Function

    Public Function RequeryPaymentPlanDetail(PaymentPlanID As Integer) As List(Of FamilyPaymentPlan_lstDetail_Result)
        ' Calls the mapped detail function for one plan and materialises its rows into a list.
        Return Entities.FamilyPaymentPlan_lstDetail(PaymentPlanID).ToList()
    End Function

End Class
