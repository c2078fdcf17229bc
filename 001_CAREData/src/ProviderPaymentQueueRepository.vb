' Manages the provider payment queue. Single queue rows are read through the entity model, while
' deletes, holds, releases and posting go through stored procedures; direct create, new and update
' calls throw. Each data-changing method first checks the current user's object rights on the
' queue form. It then collects the division IDs of the affected rows with a GetDivision overload
' and needs ValidateDivision to pass before it builds named SQL parameters and runs a procedure.
' Filter-driven operations such as HoldAll, Post, the lock calls, the duplicate check and
' ReturnDetail all take the same long list of search criteria. A nested validator checks the
' item's date fields and date ranges.
Imports System.Web
Imports System.Web.Hosting

Public Class ProviderPaymentQueueRepository
    Inherits SecureRecordRepository(Of ProviderPaymentQueueItem)


    ''' <summary>
    ''' Builds the security setup in a fixed order. The data repository must exist before any
    ''' validator that takes it. Rights must be loaded before the queue's SecurityValidator is built
    ''' from them.
    ''' </summary>
    Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        ' Shared by the validators created below and by DeleteDetail, which uses it to look up the
        ' child of a deleted payment.
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "ProviderPaymentQueueForm"
        CannotAddMessage = "You do not have permission to add a new provider payment queue record."
        CannotDeleteMessage = "You do not have permission to delete provider payment queue records."
        CannotEditMessage = "You do not have permission to edit provider payment queue records."
        CannotViewMessage = "You do not have permission to view provider payment queue records."
        ' Rights are looked up under ObjectName, so ObjectName must be set before this line.
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        ' A second validator, checked against the rights of another form. Post needs add rights
        ' both here and on the queue form, and throws this validator's ErrorSummary when these
        ' rights are missing.
        ProviderPaymentHistorySecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, "VoucherHistoryForm", SecurityRepository.FindObjectRights("VoucherHistoryForm"), "")
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")

        ' The form validator is kept in the public FormValidations field and is not added to
        ' Validators below. Only the security and custom-property validators go into that list.
        FormValidations = New ProviderPaymentQueueValidator(Me)

        ' Add Validators
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
    End Sub

    ''' <summary>
    ''' Rows enter the queue only through other procedures, so this override and [New] both throw
    ''' instead of creating an item.
    ''' </summary>
    Public Overrides Function Create(providerPaymentQueue As ProviderPaymentQueueItem) As ProviderPaymentQueueItem
        Throw New Exception("Cannot add new payments to the provider payment queue directly.  Please use the appropriate procedure.")
    End Function

    ''' <summary>
    ''' Needs delete rights first. It then loads the row through Find, which also needs view rights.
    ''' A missing ID returns False without saving.
    ''' </summary>
    Public Overrides Function Delete(providerPaymentQueue As ProviderPaymentQueueItem) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            Dim providerPaymentItemToDelete As ProviderPaymentQueueItem = Find(providerPaymentQueue.ID)
            If providerPaymentItemToDelete Is Nothing Then Return False
            Entities.DeleteObject(providerPaymentItemToDelete)
            ' SaveChanges gives a number, and the Boolean return type converts it: any nonzero
            ' value becomes True, and 0 becomes False.
            Return Entities.SaveChanges()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Edit only loads the row after checking edit rights, because Update always throws. Find adds
    ''' its own view-rights check, and for id 0 it returns a blank item.
    ''' </summary>
    Public Overrides Function Edit(ByVal id As Integer) As ProviderPaymentQueueItem
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            Return Find(id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Deletes one queue detail through sdelProviderPaymentQueue. The checks run in this order:
    ''' queue delete rights, then the family and provider data restrictions, then the division
    ''' rights. Each failure throws a ModelValidationException with its own message. Returns True
    ''' only when the procedure returns 0.
    ''' </summary>
    Public Function DeleteDetail(ByVal providerID As Integer, ByVal childID As Integer, ByVal programID As Integer, ByVal startDate As Date,
        ByVal stopDate As Date, ByVal userID As Integer, ByVal ID As Integer) As Boolean
        Dim UserHasDataRestrictionRightsForChild As Boolean = True
        Dim UserHasDataRestrictionRightsForProvider As Boolean = True
        ' The child is loaded to get its FamilyID, because the family data restriction is checked
        ' by family and not by child.
        Dim ChildForDeletedPayment As Child = CAREDataRepository.ChildRepository(0).Find(childID)
        ' Both restriction results are computed before the delete-rights check, but they are only
        ' acted on after it passes.
        UserHasDataRestrictionRightsForChild = SecurityValidations.CheckUserDataRestrictionRights(Me.UserID, "Delete", DataRestriction.Family, ChildForDeletedPayment.FamilyID)
        UserHasDataRestrictionRightsForProvider = SecurityValidations.CheckUserDataRestrictionRights(Me.UserID, "Delete", DataRestriction.Provider, providerID)
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            ' Only childID affects this overload's result; the other arguments are accepted but
            ' not read.
            Dim divisionIDs As List(Of Integer) = GetDivision(providerID, childID, programID, startDate, stopDate, userID, ID)
            If UserHasDataRestrictionRightsForChild And UserHasDataRestrictionRightsForProvider Then
                If ValidateDivision(divisionIDs, "Delete") Then
                    Dim parameters As New List(Of SqlClient.SqlParameter)
                    parameters.Add(New SqlClient.SqlParameter("@criProviderID", providerID))
                    parameters.Add(New SqlClient.SqlParameter("@criChildID", childID))
                    parameters.Add(New SqlClient.SqlParameter("@criProgramID", programID))
                    parameters.Add(New SqlClient.SqlParameter("@criStartDate", startDate))
                    parameters.Add(New SqlClient.SqlParameter("@criStopDate", stopDate))
                    ' The userID argument is sent as @criUserID. The repository's own UserID is
                    ' sent separately as @criDeleteUserID below.
                    parameters.Add(New SqlClient.SqlParameter("@criUserID", userID))
                    parameters.Add(New SqlClient.SqlParameter("@criDeleteUserID", Me.UserID))
                    parameters.Add(New SqlClient.SqlParameter("@criID", ID))

                    Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
                    Return DatabaseUtilities.ExecuteProcedure("sdelProviderPaymentQueue", parameters.ToArray) = 0
                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to delete data for families outside of your division.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to delete this family or provider.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Bulk delete of the rows named in Items. The same string is used twice: the selected-items
    ''' division query reads it first, then the delete procedure gets it. Every division it returns
    ''' must pass the Delete check.
    ''' </summary>
    Public Function DeleteBulk(ByRef Items As String) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            Dim divisionIDs As List(Of Integer) = GetDivision(Items)
            If ValidateDivision(divisionIDs, "Delete") Then
                Dim parameters As New List(Of SqlClient.SqlParameter)
                parameters.Add(New SqlClient.SqlParameter("@criSelectedItems", Items))
                parameters.Add(New SqlClient.SqlParameter("@criDeleteUserID", UserID))

                Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
                Return DatabaseUtilities.ExecuteProcedure("sdelProviderPaymentQueue_Selected", parameters.ToArray) = 0
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to delete data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Like Create, [New] throws, so a blank item can only come from Find(0).
    ''' </summary>
    Public Overrides Function [New]() As ProviderPaymentQueueItem
        Throw New Exception("Cannot add new payments to the provider payment queue directly.  Please use the appropriate procedure.")
    End Function

    Public Overrides Function Update(providerPaymentQueue As ProviderPaymentQueueItem) As ProviderPaymentQueueItem
        Throw New Exception("Cannot edit payments in the provider payment queue directly.  Please use the appropriate procedure.")
    End Function

    ''' <summary>
    ''' Needs view rights. An id of 0 returns a new, unsaved item with no database query. Any other
    ''' id returns the matching row, or Nothing when none exists.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As ProviderPaymentQueueItem
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            If id = 0 Then
                Return New ProviderPaymentQueueItem
            Else
                Return (From s In Entities.ProviderPaymentQueueItems
                   Where (s.ID = id)
                   Select s).FirstOrDefault
            End If
        Else
            Throw (New CannotViewException(CannotViewMessage))
        End If
    End Function

    ''' <summary>
    ''' Exposed so callers can run the date checks themselves, because the constructor does not put
    ''' this validator into Validators.
    ''' </summary>
    Public FormValidations As ProviderPaymentQueueValidator
    ''' <summary>
    ''' Rights on the VoucherHistoryForm object, used only by Post as the first of its two
    ''' add-rights checks.
    ''' </summary>
    Public ProviderPaymentHistorySecurityValidations As ModelValidation.SecurityValidator

    ''' <summary>
    ''' Runs a fixed list of date checks over one ProviderPaymentQueueItem and keeps an overall pass
    ''' or fail flag.
    ''' </summary>
    Public Class ProviderPaymentQueueValidator
        Inherits ModelValidation.ValidatorBase
        Implements ModelValidation.ICustomEntityValidator(Of ProviderPaymentQueueItem)


        ''' <summary>
        ''' Set in the constructor and not read by the members of this class.
        ''' </summary>
        Dim repository As ProviderPaymentQueueRepository
        ''' <summary>
        ''' Holds the item from the most recent Validate call; it is replaced on every call.
        ''' </summary>
        Dim Family As ProviderPaymentQueueItem

        ''' <summary>
        ''' Builds the checks in their running order. Each stage's range check comes right after the
        ''' date checks for its two fields. For example, Stage2Date, then Stage2Stop, then the range
        ''' check that Stage2Date is not later than Stage2Stop.
        ''' </summary>
        Public Sub New(ByRef repository As ProviderPaymentQueueRepository)
            MyBase.New()
            IsValid = True
            Validations = New List(Of ModelValidation.ValidationBase)
            Me.repository = repository
            ' Fields are named by string, so renaming a property on the item does not update these
            ' names.
            Validations.Add(New ModelValidation.Validations.ValidateDate("Stage1Date", "The stage 1 start date entered is invalid."))
            Validations.Add(New ModelValidation.Validations.ValidateDate("Stage1Stop", "The stage 1 stop date entered is invalid."))
            Validations.Add(New ModelValidation.Validations.ValidateDateRange("Stage1Date", "Stage1Stop", "The stage 1 start date cannot occur after the stop date."))
            Validations.Add(New ModelValidation.Validations.ValidateDate("Stage2Date", "The stage 2 start date entered is invalid."))
            Validations.Add(New ModelValidation.Validations.ValidateDate("Stage2Stop", "The stage 2 stop date entered is invalid."))
            Validations.Add(New ModelValidation.Validations.ValidateDateRange("Stage2Date", "Stage2Stop", "The stage 2 start date cannot occur after the stop date."))
            Validations.Add(New ModelValidation.Validations.ValidateDate("Stage3Date", "The stage 3 start date entered is invalid."))
            Validations.Add(New ModelValidation.Validations.ValidateDate("Stage3Stop", "The stage 3 stop date entered is invalid."))
            Validations.Add(New ModelValidation.Validations.ValidateDateRange("Stage3Date", "Stage3Stop", "The stage 3 start date cannot occur after the stop date."))
            Validations.Add(New ModelValidation.Validations.ValidateDate("CashAidTermDate", "The cash aid termination date entered is invalid."))
            Validations.Add(New ModelValidation.Validations.ValidateDate("IneligibilityDate", "The ineligibility date entered is invalid."))
            Validations.Add(New ModelValidation.Validations.ValidateDate("DiversionDate", "The diversion date entered is invalid."))

        End Sub

        Public Function Validate(ByRef familyToValidate As ProviderPaymentQueueItem) As Boolean Implements ModelValidation.ICustomEntityValidator(Of ProviderPaymentQueueItem).Validate
            ' IsValid is reset first, so a failure on a previous item does not carry over into
            ' this result.
            IsValid = True
            Family = familyToValidate
            For Each validation As ModelValidation.ValidationBase In Validations
                If Not validation.Validate(Family) Then
                    ' The loop does not stop at the first failure, so every validation runs.
                    IsValid = False
                End If
            Next
            Return IsValid
        End Function


    End Class

    ''' <summary>
    ''' Returns a one-item list with the division of the child's family. Only childID is used. When
    ''' no child matches, DivisionID stays 0, so the list is {0} and ValidateDivision then checks
    ''' division 0.
    ''' </summary>
    Public Function GetDivision(ByVal providerID As Integer, ByVal childID As Integer, ByVal programID As Integer, ByVal startDate As Date,
            ByVal stopDate As Date, userID As Integer, ID As Integer) As List(Of Integer)
        Dim DivisionID As Integer
        ' Include("Family") loads the family with the child, so the Family navigation is filled
        ' when DivisionID is read below.
        Dim ChildForPayment As Child = (From c In Entities.Children.Include("Family") Where (c.ID = childID)).FirstOrDefault()
        ' Assigning Nothing to an Integer gives 0, the value kept when the child is not found.
        DivisionID = Nothing
        If ChildForPayment IsNot Nothing Then
            DivisionID = ChildForPayment.Family.DivisionID
        End If
        Return New List(Of Integer) From {DivisionID}
    End Function

    ''' <summary>
    ''' Gets the divisions of the selected rows from sfrmProviderPaymentQueue_DivisionListSelected,
    ''' reading the first result table. Duplicates are kept. An empty result gives an empty list,
    ''' which ValidateDivision treats as allowed.
    ''' </summary>
    Public Function GetDivision(ByVal selectedItems As String) As List(Of Integer)
        Dim parameters As New List(Of SqlClient.SqlParameter)
        parameters.Add(New SqlClient.SqlParameter("@criSelectedItems", selectedItems))

        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        Dim dataSet As DataSet = DatabaseUtilities.ExecuteProcedureReturnDataSet("sfrmProviderPaymentQueue_DivisionListSelected", parameters.ToArray)

        Dim divisionIDs As New List(Of Integer)
        For Each row As DataRow In dataSet.Tables(0).Rows
            ' Each DivisionID cell is converted to Integer as it is added, so a DBNull value in
            ' this column would fail the conversion.
            divisionIDs.Add(row.Item("DivisionID"))
        Next
        Return divisionIDs
    End Function

    ''' <summary>
    ''' Asks sfrmProviderPaymentQueue_DivisionList for the divisions matched by a filter set. It
    ''' backs the division checks in HoldAll and Post. This overload takes no program group or
    ''' method of payment, so those two filters do not narrow the division list, even though HoldAll
    ''' and Post send them to their own procedures.
    ''' </summary>
    Public Function GetDivision(ByVal divisionID As Integer, ByVal controlNumberFrom As String, ByVal controlNumberTo As String,
            ByVal serviceDateFrom As Nullable(Of Date), ByVal serviceDateTo As Nullable(Of Date),
            ByVal dateSubmittedFrom As Nullable(Of Date), ByVal dateSubmittedTo As Nullable(Of Date),
            ByVal programID As Nullable(Of Integer), ByVal providerID As Nullable(Of Integer), ByVal providerAPID As String,
            ByVal providerTypeID As Nullable(Of Integer), ByVal childID As Nullable(Of Integer), ByVal familyID As Nullable(Of Integer),
            ByVal specialistID As Nullable(Of Integer), ByVal userID As Nullable(Of Integer), ByVal payFamily As Nullable(Of Byte),
            ByVal onHold As Nullable(Of Byte), ByVal sortBy As Nullable(Of Integer), ByVal voucherDate As Nullable(Of Date),
            Optional ByVal fixedPayments As Nullable(Of Integer) = 0) As List(Of Integer)

        Dim parameters As New List(Of SqlClient.SqlParameter)
        parameters.Add(New SqlClient.SqlParameter("@criDivisionID", divisionID))
        ' DefaultIfEmpty sends DBNull for empty criteria. The criteria not wrapped this way, such
        ' as the date ranges, provider type, pay-family flag and sort order, are passed as given.
        parameters.Add(New SqlClient.SqlParameter("@criControlNumberFrom", DefaultIfEmpty(controlNumberFrom, DBNull.Value)))
        parameters.Add(New SqlClient.SqlParameter("@criControlNumberTo", DefaultIfEmpty(controlNumberTo, DBNull.Value)))
        parameters.Add(New SqlClient.SqlParameter("@criServiceDateFrom", serviceDateFrom))
        parameters.Add(New SqlClient.SqlParameter("@criServiceDateTo", serviceDateTo))
        parameters.Add(New SqlClient.SqlParameter("@criDateSubmittedFrom", dateSubmittedFrom))
        parameters.Add(New SqlClient.SqlParameter("@criDateSubmittedTo", dateSubmittedTo))
        parameters.Add(New SqlClient.SqlParameter("@criProgramID", DefaultIfEmpty(programID, DBNull.Value)))
        parameters.Add(New SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(providerID, DBNull.Value)))
        parameters.Add(New SqlClient.SqlParameter("@criProviderAPID", DefaultIfEmpty(providerAPID, DBNull.Value)))
        parameters.Add(New SqlClient.SqlParameter("@criProviderTypeID", providerTypeID))
        parameters.Add(New SqlClient.SqlParameter("@criChildID", DefaultIfEmpty(childID, DBNull.Value)))
        parameters.Add(New SqlClient.SqlParameter("@criFamilyID", DefaultIfEmpty(familyID, DBNull.Value)))
        parameters.Add(New SqlClient.SqlParameter("@criSpecialistID", DefaultIfEmpty(specialistID, DBNull.Value)))
        parameters.Add(New SqlClient.SqlParameter("@criUserID", DefaultIfEmpty(userID, DBNull.Value)))
        parameters.Add(New SqlClient.SqlParameter("@criPayFamily", payFamily))
        ' fixedPayments defaults to 0 when the caller omits it, so this criterion is never empty.
        parameters.Add(New SqlClient.SqlParameter("@criFixedPayments", fixedPayments))
        parameters.Add(New SqlClient.SqlParameter("@criOnHold", DefaultIfEmpty(onHold, DBNull.Value)))
        parameters.Add(New SqlClient.SqlParameter("@criSortBy", sortBy))
        parameters.Add(New SqlClient.SqlParameter("@criVoucherDate", voucherDate))

        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        Dim dataSet As DataSet = DatabaseUtilities.ExecuteProcedureReturnDataSet("sfrmProviderPaymentQueue_DivisionList", parameters.ToArray)

        Dim divisionIDs As New List(Of Integer)
        For Each row As DataRow In dataSet.Tables(0).Rows
            divisionIDs.Add(row.Item("DivisionID"))
        Next
        Return divisionIDs
    End Function

    ''' <summary>
    ''' Returns True only if the user has the given action right on every division in the list. And
    ''' does not short-circuit, so every division is still checked after a failure. For example, {3,
    ''' 5} with rights on 3 but not on 5 gives True And False, which is False. An empty list returns
    ''' True.
    ''' </summary>
    Public Function ValidateDivision(divisionIDs As List(Of Integer), action As String) As Boolean
        Dim HasRights As Boolean = True
        For Each divisionID In divisionIDs
            HasRights = HasRights And SecurityValidations.CheckDivisionRights(UserID, divisionID, action)
        Next
        Return HasRights
    End Function

    ''' <summary>
    ''' Creates a lock for the filter set under the repository's UserID, passed last. The entity
    ''' function takes fixedPayments right after payFamily. These arguments are positional, so this
    ''' reordering must be kept.
    ''' </summary>
    Public Function AddLock(divisionID As Integer, controlNumberFrom As String, controlNumberTo As String, serviceDateFrom As Nullable(Of Date), serviceDateTo As Nullable(Of Date), dateSubmittedFrom As Nullable(Of Date), dateSubmittedTo As Nullable(Of Date), programID As Nullable(Of Integer), programGroupID As Nullable(Of Integer), providerID As Nullable(Of Integer), providerAPID As String, providerTypeID As Nullable(Of Integer), childID As Nullable(Of Integer), familyID As Nullable(Of Integer), specialistID As Nullable(Of Integer), userID As Nullable(Of Integer), payFamily As Nullable(Of Byte), onHold As Nullable(Of Byte), sortBy As Nullable(Of Integer), voucherDate As Nullable(Of Date), Optional fixedPayments As Nullable(Of Integer) = 0) As Boolean
        Return Entities.ProviderPaymentQueue_AddLock(divisionID, controlNumberFrom, controlNumberTo, serviceDateFrom, serviceDateTo, dateSubmittedFrom, dateSubmittedTo, programID, programGroupID, providerID, providerAPID, providerTypeID, childID, familyID, specialistID, userID, payFamily, fixedPayments, onHold, sortBy, voucherDate, Me.UserID)
    End Function

    ''' <summary>
    ''' Asks whether the filter set is locked and returns the first value of the result. An empty
    ''' result gives the Integer default, 0. The argument order matches AddLock, including
    ''' fixedPayments after payFamily.
    ''' </summary>
    Public Function CheckLock(divisionID As Integer, controlNumberFrom As String, controlNumberTo As String, serviceDateFrom As Nullable(Of Date), serviceDateTo As Nullable(Of Date), dateSubmittedFrom As Nullable(Of Date), dateSubmittedTo As Nullable(Of Date), programID As Nullable(Of Integer), programGroupID As Nullable(Of Integer), providerID As Nullable(Of Integer), providerAPID As String, providerTypeID As Nullable(Of Integer), childID As Nullable(Of Integer), familyID As Nullable(Of Integer), specialistID As Nullable(Of Integer), userID As Nullable(Of Integer), payFamily As Nullable(Of Byte), onHold As Nullable(Of Byte), sortBy As Nullable(Of Integer), voucherDate As Nullable(Of Date), Optional fixedPayments As Nullable(Of Integer) = 0) As Integer
        Return Entities.ProviderPaymentQueue_CheckLock(divisionID, controlNumberFrom, controlNumberTo, serviceDateFrom, serviceDateTo, dateSubmittedFrom, dateSubmittedTo, programID, programGroupID, providerID, providerAPID, providerTypeID, childID, familyID, specialistID, userID, payFamily, fixedPayments, onHold, sortBy, voucherDate, Me.UserID).FirstOrDefault
    End Function

    ''' <summary>
    ''' Needs no filters: it releases by the repository's UserID alone, so it undoes the lock that
    ''' AddLock created for this user.
    ''' </summary>
    Public Function ReleaseLock() As Boolean
        Return Entities.ProviderPaymentQueue_ReleaseLock(UserID)
    End Function

    ''' <summary>
    ''' Counts duplicate payments for a filter set, but only when the PPQDuplicateValidation system
    ''' option equals 1. A missing or empty option becomes 0 through DefaultIfEmpty, so the check is
    ''' skipped and 0 is returned. startDate and stopDate fill the service-date positions used by
    ''' the other filter methods.
    ''' </summary>
    Public Function CheckDuplicatePayment(divisionID As Integer, controlNumberFrom As String, controlNumberTo As String, startDate As Nullable(Of Date), stopDate As Nullable(Of Date), dateSubmittedFrom As Nullable(Of Date), dateSubmittedTo As Nullable(Of Date), programID As Nullable(Of Integer), programGroupID As Nullable(Of Integer), providerID As Nullable(Of Integer), providerAPID As String, providerTypeID As Nullable(Of Integer), childID As Nullable(Of Integer), familyID As Nullable(Of Integer), specialistID As Nullable(Of Integer), userID As Nullable(Of Integer), payFamily As Nullable(Of Byte), onHold As Nullable(Of Byte), sortBy As Nullable(Of Integer), voucherDate As Nullable(Of Date), Optional fixedPayments As Nullable(Of Integer) = 0) As Byte
        Dim duplicates As Integer = 0
        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        Dim duplicateValidationSystemOption As Integer = Utilities.DefaultIfEmpty(DatabaseUtilities.GetSystemOption("PPQDuplicateValidation"), 0)
        If duplicateValidationSystemOption = 1 Then
            ' Unlike the lock calls, this call passes no current-user ID. fixedPayments again
            ' moves to follow payFamily.
            duplicates = Entities.ProviderPaymentQueue_DuplicatePayment(divisionID, controlNumberFrom, controlNumberTo, startDate, stopDate, dateSubmittedFrom, dateSubmittedTo, programID, programGroupID, providerID, providerAPID, providerTypeID, childID, familyID, specialistID, userID, payFamily, fixedPayments, onHold, sortBy, voucherDate).FirstOrDefault
        End If
        Return duplicates
    End Function

    ''' <summary>
    ''' Returns the queue summary rows for the filters after a view-rights check. PageNumber and
    ''' RecordPerPage default to 0 when omitted. ToList runs the query here, so the rows are loaded
    ''' before the list is returned.
    ''' </summary>
    Public Function ReturnDetail(divisionID As Integer, controlNumberFrom As String, controlNumberTo As String, serviceDateFrom As Nullable(Of Date), serviceDateTo As Nullable(Of Date), dateSubmittedFrom As Nullable(Of Date), dateSubmittedTo As Nullable(Of Date), programID As Nullable(Of Integer), programGroupID As Nullable(Of Integer), providerID As Nullable(Of Integer), providerAPID As String, providerTypeID As Nullable(Of Integer), methodOfPayment As Byte, childID As Nullable(Of Integer), familyID As Nullable(Of Integer), specialistID As Nullable(Of Integer), userID As Nullable(Of Integer), payFamily As Nullable(Of Byte), fixedPayments As Nullable(Of Integer), onHold As Nullable(Of Byte), sortBy As Nullable(Of Integer), voucherDate As Nullable(Of Date), Optional PageNumber As Nullable(Of Integer) = 0, Optional RecordPerPage As Nullable(Of Integer) = 0) As List(Of ProviderPaymentQueueSummaryItem)
        If SecurityValidations.HasViewRights("You do not have permission to view payments.", 0) Then
            ' The entity function takes methodOfPayment before providerTypeID and fixedPayments
            ' after payFamily, and ends with a fixed False. These arguments are positional, so the
            ' order matters.
            Return Entities.ProviderPaymentQueueSummary(divisionID, controlNumberFrom, controlNumberTo, serviceDateFrom, serviceDateTo, dateSubmittedFrom, dateSubmittedTo, programID, programGroupID, providerID, providerAPID, methodOfPayment, providerTypeID, childID, familyID, specialistID, userID, payFamily, fixedPayments, onHold, sortBy, voucherDate, PageNumber, RecordPerPage, False).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Holds one payment detail through sfrmProviderPaymentQueue_Hold, after the edit-rights and
    ''' division checks. ID 0 goes to GetDivision because that overload uses only childID. Returns
    ''' True only when the procedure returns 0.
    ''' </summary>
    Public Function Hold(providerID As Integer, childID As Integer, programID As Integer, startDate As Date, stopDate As Date, userID As Integer) As Boolean
        If SecurityValidations.HasEditRights("You do not have permission to hold or release payments.", 0) Then
            Dim divisionIDs As List(Of Integer) = GetDivision(providerID, childID, programID, startDate, stopDate, userID, 0)
            If ValidateDivision(divisionIDs, "Edit") Then
                Dim parameters As New List(Of SqlClient.SqlParameter)
                parameters.Add(New SqlClient.SqlParameter("@criProviderID", providerID))
                parameters.Add(New SqlClient.SqlParameter("@criChildID", childID))
                parameters.Add(New SqlClient.SqlParameter("@criProgramID", programID))
                parameters.Add(New SqlClient.SqlParameter("@criStartDate", startDate))
                parameters.Add(New SqlClient.SqlParameter("@criStopDate", stopDate))
                parameters.Add(New SqlClient.SqlParameter("@criUserID", userID))

                Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
                Return DatabaseUtilities.ExecuteProcedure("sfrmProviderPaymentQueue_Hold", parameters.ToArray) = 0
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to edit data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function HoldSelected(SelectedItems As String, hold As Boolean) As Boolean
        If SecurityValidations.HasEditRights("You do not have permission to hold or release payments.", 0) Then
            Dim divisionIDs As List(Of Integer) = GetDivision(SelectedItems)
            If ValidateDivision(divisionIDs, "Edit") Then
                Dim parameters As New List(Of SqlClient.SqlParameter)
                parameters.Add(New SqlClient.SqlParameter("@criSelectedItems", SelectedItems))
                parameters.Add(New SqlClient.SqlParameter("@criHold", hold))

                Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
                Return DatabaseUtilities.ExecuteProcedure("sfrmProviderPaymentQueue_HoldSelected", parameters.ToArray) = 0
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to edit data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Holds or releases every row matched by the filters. Divisions are checked through the
    ''' filter-based GetDivision first. The full filter set, plus the hold flag, then goes to
    ''' sfrmProviderPaymentQueue_HoldAll.
    ''' </summary>
    Public Function HoldAll(divisionID As Integer, controlNumberFrom As String, controlNumberTo As String, serviceDateFrom As Nullable(Of Date), serviceDateTo As Nullable(Of Date), dateSubmittedFrom As Nullable(Of Date), dateSubmittedTo As Nullable(Of Date), programID As Nullable(Of Integer), programGroupID As Nullable(Of Integer), providerID As Nullable(Of Integer), providerAPID As String, providerTypeID As Nullable(Of Integer), methodOfPayment As Nullable(Of Byte), childID As Nullable(Of Integer), familyID As Nullable(Of Integer), specialistID As Nullable(Of Integer), userID As Nullable(Of Integer), payFamily As Nullable(Of Byte), onHold As Nullable(Of Byte), sortBy As Nullable(Of Integer), voucherDate As Nullable(Of Date), hold As Boolean, Optional fixedPayments As Nullable(Of Integer) = 0) As Boolean
        If SecurityValidations.HasEditRights("You do not have permission to hold or release payments.", 0) Then
            Dim divisionIDs As List(Of Integer) = GetDivision(divisionID, controlNumberFrom, controlNumberTo, serviceDateFrom, serviceDateTo, dateSubmittedFrom, dateSubmittedTo, programID, providerID, providerAPID, providerTypeID, childID, familyID, specialistID, userID, payFamily, onHold, sortBy, voucherDate, fixedPayments)
            If ValidateDivision(divisionIDs, "Edit") Then
                Dim parameters As New List(Of SqlClient.SqlParameter)
                parameters.Add(New SqlClient.SqlParameter("@criDivisionID", divisionID))
                parameters.Add(New SqlClient.SqlParameter("@criControlNumberFrom", DefaultIfEmpty(controlNumberFrom, DBNull.Value)))
                parameters.Add(New SqlClient.SqlParameter("@criControlNumberTo", DefaultIfEmpty(controlNumberTo, DBNull.Value)))
                parameters.Add(New SqlClient.SqlParameter("@criServiceDateFrom", serviceDateFrom))
                parameters.Add(New SqlClient.SqlParameter("@criServiceDateTo", serviceDateTo))
                parameters.Add(New SqlClient.SqlParameter("@criDateSubmittedFrom", dateSubmittedFrom))
                parameters.Add(New SqlClient.SqlParameter("@criDateSubmittedTo", dateSubmittedTo))
                parameters.Add(New SqlClient.SqlParameter("@criProgramID", DefaultIfEmpty(programID, DBNull.Value)))
                parameters.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(programGroupID, DBNull.Value)))
                parameters.Add(New SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(providerID, DBNull.Value)))
                parameters.Add(New SqlClient.SqlParameter("@criProviderAPID", DefaultIfEmpty(providerAPID, DBNull.Value)))
                parameters.Add(New SqlClient.SqlParameter("@criProviderTypeID", providerTypeID))
                ' An empty methodOfPayment is sent as 0, not as DBNull like most other criteria.
                parameters.Add(New SqlClient.SqlParameter("@crimethodOfPayment", DefaultIfEmpty(methodOfPayment, 0)))
                parameters.Add(New SqlClient.SqlParameter("@criChildID", DefaultIfEmpty(childID, DBNull.Value)))
                parameters.Add(New SqlClient.SqlParameter("@criFamilyID", DefaultIfEmpty(familyID, DBNull.Value)))
                parameters.Add(New SqlClient.SqlParameter("@criSpecialistID", DefaultIfEmpty(specialistID, DBNull.Value)))
                parameters.Add(New SqlClient.SqlParameter("@criUserID", DefaultIfEmpty(userID, DBNull.Value)))
                parameters.Add(New SqlClient.SqlParameter("@criPayFamily", payFamily))
                parameters.Add(New SqlClient.SqlParameter("@criFixedPayments", fixedPayments))
                parameters.Add(New SqlClient.SqlParameter("@criOnHold", DefaultIfEmpty(onHold, DBNull.Value)))
                parameters.Add(New SqlClient.SqlParameter("@criSortBy", sortBy))
                parameters.Add(New SqlClient.SqlParameter("@criVoucherDate", voucherDate))
                parameters.Add(New SqlClient.SqlParameter("@criHold", hold))

                Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
                Return DatabaseUtilities.ExecuteProcedure("sfrmProviderPaymentQueue_HoldAll", parameters.ToArray) = 0
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to edit data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

 
    ''' <summary>
    ''' Posts the payments matched by the filters through sinsAPLedger, and returns True only when
    ''' the procedure returns 0. It needs add rights on the voucher history form first, then on the
    ''' queue form. The division check that follows asks for Edit rights. Each failure throws the
    ''' message of the check that failed.
    ''' </summary>
    Public Function Post(divisionID As Integer, controlNumberFrom As String, controlNumberTo As String, serviceDateFrom As Nullable(Of Date), serviceDateTo As Nullable(Of Date), dateSubmittedFrom As Nullable(Of Date), dateSubmittedTo As Nullable(Of Date), programID As Nullable(Of Integer), programGroupID As Nullable(Of Integer), providerID As Nullable(Of Integer), providerAPID As String, providerTypeID As Nullable(Of Integer), methodOfPayment As Nullable(Of Byte), childID As Nullable(Of Integer), familyID As Nullable(Of Integer), specialistID As Nullable(Of Integer), userID As Nullable(Of Integer), payFamily As Nullable(Of Byte), onHold As Nullable(Of Byte), sortBy As Nullable(Of Integer), voucherDate As Nullable(Of Date), Optional fixedPayments As Nullable(Of Integer) = 0) As Boolean
        If ProviderPaymentHistorySecurityValidations.HasAddRights("You do not have permission to post payments.", 0) Then
            If SecurityValidations.HasAddRights("You do not have permission to post payments.", 0) Then
                Dim divisionIDs As List(Of Integer) = GetDivision(divisionID, controlNumberFrom, controlNumberTo, serviceDateFrom, serviceDateTo, dateSubmittedFrom, dateSubmittedTo, programID, providerID, providerAPID, providerTypeID, childID, familyID, specialistID, userID, payFamily, onHold, sortBy, voucherDate, fixedPayments)
                If ValidateDivision(divisionIDs, "Edit") Then
                    Dim parameters As New List(Of SqlClient.SqlParameter)
                    parameters.Add(New SqlClient.SqlParameter("@criDivisionID", divisionID))
                    parameters.Add(New SqlClient.SqlParameter("@criControlNumberFrom", DefaultIfEmpty(controlNumberFrom, DBNull.Value)))
                    parameters.Add(New SqlClient.SqlParameter("@criControlNumberTo", DefaultIfEmpty(controlNumberTo, DBNull.Value)))
                    parameters.Add(New SqlClient.SqlParameter("@criServiceDateFrom", serviceDateFrom))
                    parameters.Add(New SqlClient.SqlParameter("@criServiceDateTo", serviceDateTo))
                    parameters.Add(New SqlClient.SqlParameter("@criDateSubmittedFrom", dateSubmittedFrom))
                    parameters.Add(New SqlClient.SqlParameter("@criDateSubmittedTo", dateSubmittedTo))
                    parameters.Add(New SqlClient.SqlParameter("@criProgramID", DefaultIfEmpty(programID, DBNull.Value)))
                    parameters.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(programGroupID, DBNull.Value)))
                    parameters.Add(New SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(providerID, DBNull.Value)))
                    parameters.Add(New SqlClient.SqlParameter("@criProviderAPID", DefaultIfEmpty(providerAPID, DBNull.Value)))
                    parameters.Add(New SqlClient.SqlParameter("@criProviderTypeID", providerTypeID))
                    parameters.Add(New SqlClient.SqlParameter("@crimethodOfPayment", DefaultIfEmpty(methodOfPayment, 0)))
                    parameters.Add(New SqlClient.SqlParameter("@criChildID", DefaultIfEmpty(childID, DBNull.Value)))
                    parameters.Add(New SqlClient.SqlParameter("@criFamilyID", DefaultIfEmpty(familyID, DBNull.Value)))
                    parameters.Add(New SqlClient.SqlParameter("@criSpecialistID", DefaultIfEmpty(specialistID, DBNull.Value)))
                    parameters.Add(New SqlClient.SqlParameter("@criUserID", DefaultIfEmpty(userID, DBNull.Value)))
                    parameters.Add(New SqlClient.SqlParameter("@criPayFamily", payFamily))
                    parameters.Add(New SqlClient.SqlParameter("@criFixedPayments", fixedPayments))
                    parameters.Add(New SqlClient.SqlParameter("@criOnHold", DefaultIfEmpty(onHold, DBNull.Value)))
                    parameters.Add(New SqlClient.SqlParameter("@criSortBy", sortBy))
                    parameters.Add(New SqlClient.SqlParameter("@criVoucherDate", voucherDate))
                    ' Records the repository's current user as the poster, separate from the
                    ' userID filter sent as @criUserID.
                    parameters.Add(New SqlClient.SqlParameter("@criPostUserID", Me.UserID))

                    Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
                    Return DatabaseUtilities.ExecuteProcedure("sinsAPLedger", parameters.ToArray) = 0
                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(ProviderPaymentHistorySecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Reads a column label from the system option named ProviderPaymentQueueLabel followed by the
    ''' column number. For example, column 3 reads ProviderPaymentQueueLabel3. An empty option value
    ''' returns an empty string.
    ''' </summary>
    Function ReturnColumnHeader(columnNumber As Nullable(Of Integer)) As String
        Dim DatabaseUtilities As New DatabaseUtilities(Entities.Connection)
        Return Utilities.DefaultIfEmpty(DatabaseUtilities.GetSystemOption("ProviderPaymentQueueLabel" & columnNumber), "")
    End Function

End Class
