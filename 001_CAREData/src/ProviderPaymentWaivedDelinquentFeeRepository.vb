' Stores, looks up and deletes waived/delinquent fee records that link a child to a provider over
' a start and stop date, allowing each operation only after the user's rights have been checked.
' Create, Delete and Update first call SetFamilyDivisionID and set UserProviderID, then run a
' fixed chain of checks on SecurityValidations: the object right, then the division, then the
' family restriction, then the provider restriction. The first check that fails throws a
' ModelValidationException with its own message. ReturnSecurityRights narrows the form's rights by
' the division last stored by SetFamilyDivisionID. The ValidateDivision and ValidateRights helpers
' answer yes/no questions without throwing.
Option Explicit On

Imports System.Linq.Expressions
Imports CAREData.ModelValidation
Public Class ProviderPaymentWaivedDelinquentFeeRepository
    Inherits SecureRecordRepository(Of ProviderPaymentWaivedDelinquentFee)

    Public SecurityRightRepository As SecurityRightRepository

    ''' <summary>
    ''' The order matters here: ObjectName must be set before FindObjectRights, and Rights must be
    ''' loaded before the SecurityValidator is built, because the validator is given both values.
    ''' Both validators are also added to Validators.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)

        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "ProviderPaymentWaivedDelinquentFeeForm"
        CannotAddMessage = "You do not have permission to add a new waived/delinquent fee record."
        CannotDeleteMessage = "You do not have permission to delete waived/delinquent fee records."
        CannotEditMessage = "You do not have permission to edit waived/delinquent fee records."
        CannotViewMessage = "You do not have permission to view waived/delinquent fee records."

        Rights = SecurityRepository.FindObjectRights(ObjectName)

        SecurityValidations = New SecurityValidator(CAREDataRepository, ObjectName, Rights, "")

        CustomPropertiesValidations = New CustomPropertiesValidator(CAREDataRepository, ObjectName, "")

        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
    End Sub

    ''' <summary>
    ''' The child's family and division and the fee's provider are read from the incoming record, so
    ''' those IDs must be filled in before calling. For example, if the child's family is in a
    ''' division where the user lacks Add, the division message is thrown and nothing is added or
    ''' saved.
    ''' </summary>
    Public Overrides Function Create(ByVal providerPaymentWaivedDelinquentFee As ProviderPaymentWaivedDelinquentFee) As ProviderPaymentWaivedDelinquentFee

        SetFamilyDivisionID(providerPaymentWaivedDelinquentFee.ChildID)
        UserProviderID = providerPaymentWaivedDelinquentFee.ProviderID

        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            If SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Add") Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", DataRestriction.Family, UserFamilyID) Then
                    If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", DataRestriction.Provider, UserProviderID) Then
                        ' The record is queued on the context and written only by the SaveChanges
                        ' that follows.
                        Entities.AddToProviderPaymentWaivedDelinquentFees(providerPaymentWaivedDelinquentFee)
                        SaveChanges()
                        Return providerPaymentWaivedDelinquentFee
                    Else
                        Throw New ModelValidationException("You do not have permission to add this provider.")
                    End If
                Else
                    Throw New ModelValidationException("You do not have permission to add this family.")
                End If
            Else
                Throw New ModelValidationException("You do not have permission to add data for families outside of your division.")
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' A record found in the database replaces the caller's copy before any rights are checked.
    ''' This way the stored ChildID and ProviderID decide the checks, not values the caller may have
    ''' changed. If no stored record matches, the caller's values are used.
    ''' </summary>
    Public Overrides Function Delete(ByVal providerPaymentWaivedDelinquentFee As ProviderPaymentWaivedDelinquentFee) As Boolean

        ' Rights are checked against the stored record when one exists.
        Dim storedFee = (From s In Entities.ProviderPaymentWaivedDelinquentFees
                         Where s.ID = providerPaymentWaivedDelinquentFee.ID
                         Select s).FirstOrDefault()
        If storedFee IsNot Nothing Then providerPaymentWaivedDelinquentFee = storedFee

        SetFamilyDivisionID(providerPaymentWaivedDelinquentFee.ChildID)
        UserProviderID = providerPaymentWaivedDelinquentFee.ProviderID

        If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
            If SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Delete") Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", DataRestriction.Family, UserFamilyID) Then
                    If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", DataRestriction.Provider, UserProviderID) Then
                        Dim providerPaymentWaivedDelinquentFeeToBeDeleted As ProviderPaymentWaivedDelinquentFee

                        ' Find checks view rights again. Deleting therefore also needs view
                        ' rights, or a CannotViewException is thrown.
                        providerPaymentWaivedDelinquentFeeToBeDeleted = Find(providerPaymentWaivedDelinquentFee.ID)
                        ' An ID with no matching row returns False instead of throwing.
                        If providerPaymentWaivedDelinquentFeeToBeDeleted Is Nothing Then Return False

                        Entities.DeleteObject(providerPaymentWaivedDelinquentFeeToBeDeleted)
                        ' The value from SaveChanges is returned as the Boolean result of Delete.
                        Return Entities.SaveChanges()
                    Else
                        Throw New ModelValidationException("You do not have permission to delete this provider.")
                    End If
                Else
                    Throw New ModelValidationException("You do not have permission to delete this family.")
                End If
            Else
                Throw New ModelValidationException("You do not have permission to delete data for families outside of your division.")
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Only the edit right is checked here. Find then adds its own view-right check and may return
    ''' Nothing, or a new record when id is 0.
    ''' </summary>
    Public Overrides Function Edit(ByVal id As Integer) As ProviderPaymentWaivedDelinquentFee

        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            Return Find(id)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Returns an empty, unsaved record. It is never added to the context here; Create must be
    ''' called to store it.
    ''' </summary>
    Public Overrides Function [New]() As ProviderPaymentWaivedDelinquentFee

        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Return New ProviderPaymentWaivedDelinquentFee()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Pre-fills a new record from optional criteria. A criterion with no value is left unset.
    ''' </summary>
    Public Overloads Function [New](ByVal childID As Integer?, ByVal providerID As Integer?,
                          ByVal startDate As Date?, ByVal stopDate As Date?) As ProviderPaymentWaivedDelinquentFee

        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Dim providerPaymentWaivedDelinquentFee As New ProviderPaymentWaivedDelinquentFee

            If childID.HasValue Then
                ' First throws when no child has this ID, so a childID that has a value must
                ' exist.
                Dim child = (From c In Entities.Children
                             Where c.ID = childID
                             Select c).First

                providerPaymentWaivedDelinquentFee.Child = child
            End If

            If providerID.HasValue Then
                ' As with the child, a providerID with a value must match an existing provider, or
                ' First throws.
                Dim provider = (From p In Entities.Providers
                                Where p.ID = providerID
                                Select p).First

                providerPaymentWaivedDelinquentFee.Provider = provider
            End If

            providerPaymentWaivedDelinquentFee.StartDate = startDate
            providerPaymentWaivedDelinquentFee.StopDate = stopDate

            Return providerPaymentWaivedDelinquentFee
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The checks run in a different order from Create and Delete: family and provider restrictions
    ''' come before the edit right and the division. The argument is read only for its ChildID and
    ''' ProviderID. SaveChanges writes whatever changes the context is already tracking.
    ''' </summary>
    Public Overrides Function Update(ByVal providerPaymentWaivedDelinquentFee As ProviderPaymentWaivedDelinquentFee) As ProviderPaymentWaivedDelinquentFee

        SetFamilyDivisionID(providerPaymentWaivedDelinquentFee.ChildID)
        UserProviderID = providerPaymentWaivedDelinquentFee.ProviderID

        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", DataRestriction.Family, UserFamilyID) Then
            If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", DataRestriction.Provider, UserProviderID) Then
                If SecurityValidations.HasEditRights(CannotEditMessage) Then
                    If SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Edit") Then
                        Entities.SaveChanges()
                        Return providerPaymentWaivedDelinquentFee
                    Else
                        Throw New ModelValidationException("You do not have permission to edit data for families outside of your division.")
                    End If
                Else
                    Throw New ModelValidationException(SecurityValidations.ErrorSummary)
                End If
            Else
                Throw New ModelValidationException("You do not have permission to edit this provider.")
            End If
        Else
            Throw New ModelValidationException("You do not have permission to edit this family.")
        End If
    End Function

    ''' <summary>
    ''' In Visual Basic, comparing an Integer with Nothing compares it with 0. So an id of 0 returns
    ''' a new, unsaved record without querying. Any other id loads the matching record with its
    ''' Child and Provider, or returns Nothing when none matches.
    ''' </summary>
    Public Overrides Function Find(ByVal id As Integer) As ProviderPaymentWaivedDelinquentFee

        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            If id = Nothing Then
                Return New ProviderPaymentWaivedDelinquentFee()
            Else
                Return (From s In Entities.ProviderPaymentWaivedDelinquentFees.
                                  Include("Child").
                                  Include("Provider")
                        Where s.ID = id
                        Select s).FirstOrDefault()
            End If
        Else
            Throw New CannotViewException(CannotViewMessage)
        End If
    End Function

    ''' <summary>
    ''' All four criteria are combined. A record is returned only if its child, provider, start date
    ''' and stop date all equal the arguments. When several records match, the first one found is
    ''' returned.
    ''' </summary>
    Public Overloads Function Find(ByVal childID As Integer?, ByVal providerID As Integer?,
                         ByVal startDate As Date?, ByVal stopDate As Date?) As ProviderPaymentWaivedDelinquentFee

        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Dim auditedProviderEmployeePayroll = Entities.ProviderPaymentWaivedDelinquentFees.Include("Child").Include("Provider").
                Where(Function(c) c.ChildID = childID).
                Where(Function(p) p.ProviderID = providerID).
                Where(Function(strt) strt.StartDate = startDate).
                Where(Function(stp) stp.StopDate = stopDate).
                FirstOrDefault()
            Return auditedProviderEmployeePayroll
        Else
            Throw New CannotViewException(CannotViewMessage)
        End If
    End Function

    ''' <summary>
    ''' When the child is not found, familyDivisionID and UserFamilyID are not touched. They keep
    ''' any values set by an earlier call on the same repository instance.
    ''' </summary>
    Private Sub SetFamilyDivisionID(ByVal childID As Integer)

        Dim child = (From c In Entities.Children.Include("Family")
                     Where c.ID = childID).
                    FirstOrDefault()

        If child IsNot Nothing Then
            familyDivisionID = child.Family.DivisionID
            UserFamilyID = child.FamilyID
        End If
    End Sub

    ''' <summary>
    ''' Loads the stored rights for this form and, once a division has been set, keeps each right
    ''' only when the division check for the same action also passes. For example, CanEdit stays
    ''' True only if the stored right allows it and CheckDivisionRights allows "Edit". Before
    ''' Create, Delete or Update has set a division, the stored rights are returned unchanged.
    ''' </summary>
    Public Function ReturnSecurityRights() As Dictionary(Of String, SecurityRight)
        Dim list As New List(Of String)
        list.Add("ProviderPaymentWaivedDelinquentFeeForm")

        Dim objectRightsList = SecurityRepository.FindAllObjectRights(list)

        For Each objectRights In objectRightsList
            'If family is specified update family division specific permissions:
            If familyDivisionID <> Nothing Then
                objectRights.Value.CanView = objectRights.Value.CanView And
                    SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "View")
                objectRights.Value.CanAdd = objectRights.Value.CanAdd And
                    SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Add")
                objectRights.Value.CanEdit = objectRights.Value.CanEdit And
                    SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Edit")
                objectRights.Value.CanDelete = objectRights.Value.CanDelete And
                    SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Delete")
            End If
        Next

        Return objectRightsList
    End Function

    ''' <summary>
    ''' Short form for a schedule check on one child. Every other criterion is passed as 0, an empty
    ''' string or Nothing.
    ''' </summary>
    Public Function ValidateDivision(ChildID As Integer?) As Boolean
        Return ValidateDivision(ChildID, 0, "", 0, 0, Nothing, Nothing, "", "Schedule")
    End Function

    Public Function ValidateDivision(childID As Integer?, providerID As Integer?, providerAPID As String, ProgramID As Integer?, DivisionID As Integer?,
                                     startDate As Date?, stopDate As Date?, controlNumber As String, validationType As String) As Boolean

        Dim procParamList As New List(Of SqlClient.SqlParameter)

        procParamList.Add(New SqlClient.SqlParameter("@criChildID", Utilities.DefaultIfEmpty(childID, 0)))
        procParamList.Add(New SqlClient.SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(providerID, 0)))
        procParamList.Add(New SqlClient.SqlParameter("@criProviderAPID", Utilities.DefaultIfEmpty(providerAPID, "")))
        procParamList.Add(New SqlClient.SqlParameter("@criProgramID", Utilities.DefaultIfEmpty(ProgramID, 0)))
        procParamList.Add(New SqlClient.SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(DivisionID, 0)))
        procParamList.Add(New SqlClient.SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(startDate, DBNull.Value)))
        procParamList.Add(New SqlClient.SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(stopDate, DBNull.Value)))
        procParamList.Add(New SqlClient.SqlParameter("@criControlNumber", Utilities.DefaultIfEmpty(controlNumber, "")))
        procParamList.Add(New SqlClient.SqlParameter("@criScheduleOrPayment", Utilities.DefaultIfEmpty(validationType, "Schedule")))
        procParamList.Add(New SqlClient.SqlParameter("@criUserID", UserID))

        Dim sql As New DatabaseUtilities(Entities.Connection)

        ' The result is True only when the procedure's returned field equals 1. Any other value
        ' gives False.
        If Not (sql.ExecuteProcedureReturnField("sfrmTimeSheetWaivedDelinquentFee_ValidateDivision", procParamList.ToArray()) = 1) Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Returns 1 when the user may act on both the child's family and the provider for the given
    ''' action, otherwise 0. If the child is not found, family ID 0 is checked. Any exception during
    ''' the lookups or checks also produces 0 rather than being passed on.
    ''' </summary>
    Public Function ValidateRights(ByVal ChildID As Integer, ByVal ProviderID As Integer, ByVal Action As String) As Integer

        Try
            Dim child = CAREDataRepository.ChildRepository().Find(ChildID)
            Dim canAccessFamilyData = SecurityValidations.CheckUserDataRestrictionRights(UserID, Action, DataRestriction.Family, If(child IsNot Nothing, child.FamilyID, 0))
            Dim canAccessProviderData = SecurityValidations.CheckUserDataRestrictionRights(UserID, Action, DataRestriction.Provider, ProviderID)
            Return If(canAccessFamilyData And canAccessProviderData, 1, 0)
        Catch ex As Exception
            Return 0
        End Try
    End Function

End Class
