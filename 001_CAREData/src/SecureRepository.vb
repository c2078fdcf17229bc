' Base for all data repositories. It holds the entity context, the current user and the per-object
' security messages. The constructor resolves the user's ID from the logon and builds the
' SecurityRepository and SecurityValidator that the CheckSecurityRights methods use. SaveChanges
' sends the user ID to the database on the same open connection before saving. ViewUpdateActivity
' maps ObjectName to an audit table and key column. The file also defines the exceptions for
' missing user or rights.
Imports System.Configuration
Imports System.Data.Entity
Imports CAREData.ModelValidation
Imports log4net
Imports System.Web
Imports System.Data.Entity.Infrastructure
Imports System.Data.SqlClient
Imports System.Data.Entity.Core.EntityClient

Public Class SecureRepository
    Public Entities As CAREEntities
    Public Username As String
    Public UserID As Integer
    Public SecurityRepository As SecurityRepository
    Public Rights As SecurityRight
    Public ObjectName As String
    Public ErrorSummaryMessage As String
    Public CannotAddMessage As String
    Public CannotDeleteMessage As String
    Public CannotEditMessage As String
    Public CannotViewMessage As String
    Public CAREDataRepository As CAREDataRepository
    Public Validators As List(Of ValidatorBase)
    Public SecurityValidations As SecurityValidator
    Public CustomPropertiesValidations As CustomPropertiesValidator
    Public familyDivisionID As Integer
    Public UserFamilyID As Integer
    Public UserProviderID As Integer

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        Entities = EntityData
        Me.Username = Username

        ' In a new instance UserID is still 0 here, so the lookup always runs. Ordering by ID
        ' makes FirstOrDefault pick the lowest ID among matching logons, and gives 0 when none
        ' matches.
        If UserID = 0 Then
            UserID = (From e In Entities.Users Where e.Logon = Username Order By e.ID Select e.ID).FirstOrDefault()
        End If

        SecurityRepository = New SecurityRepository(EntityData, Username)
        ' SecurityValidations takes CAREDataRepository, ObjectName and Rights as they are when the
        ' constructor runs.
        SecurityValidations = New SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        Validators = New List(Of ValidatorBase)
    End Sub

    ''' <summary>
    ''' Report access needs only the view right, checked with the CannotViewMessage text.
    ''' </summary>
    Public Sub CheckSecurityRightsReport()
        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Sub
    ''' <summary>
    ''' Rights are checked in the order view, add, edit, delete. The first one missing throws a
    ''' ModelValidationException carrying the validator's ErrorSummary, so the later rights are not
    ''' checked.
    ''' </summary>
    Public Sub CheckSecurityRights()

        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        If Not SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        If Not SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        If Not SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Sub
    ''' <summary>
    ''' Sends UserID to spSetUserContextInfo through DatabaseUtilities on the store connection
    ''' behind the entity context.
    ''' </summary>
    Public Sub SetUserContextInfo()
        Dim params As New List(Of SqlParameter)
        params.Add(New SqlParameter("@criUserID", UserID))
        Dim connection = CType(Entities.Connection, EntityConnection)
        Dim dbUtils As New DatabaseUtilities(connection)
        dbUtils.ExecuteProcedure("spSetUserContextInfo", False, 2500, params.ToArray)
    End Sub
    ''' <summary>
    ''' The entity connection is opened explicitly, so the context call and Entities.SaveChanges use
    ''' the same open connection. The Finally closes it whether the save succeeds or throws. The
    ''' Catch rethrows the original exception unchanged.
    ''' </summary>
    Protected Sub SaveChanges()
        Dim connection = CType(Entities.Connection, EntityConnection)
        Dim CurrentDatastoreConnection As System.Data.Common.DbConnection = connection.StoreConnection

        Try
            Dim sprocCommand = CurrentDatastoreConnection.CreateCommand()
            ' The procedure is a PostgreSQL function, called with its parameter by name.
            sprocCommand.CommandText = "SELECT * FROM ""spSetUserContextInfo""(""criUserID"" => @criUserID)"
            sprocCommand.CommandType = Data.CommandType.Text
            sprocCommand.Parameters.Add(New Npgsql.NpgsqlParameter("criUserID", UserID))

            connection.Open()
            sprocCommand.ExecuteNonQuery()
            Entities.SaveChanges()
        Catch ex As Exception
            Throw
        Finally
            connection.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Maps each known ObjectName to an audit table and key column. An unknown name returns an
    ''' empty ViewActivityItem, while a known name with no audit rows returns Nothing from
    ''' FirstOrDefault.
    ''' </summary>
    Public Function ViewUpdateActivity(ByVal lngID As Long) As ViewActivityItem
        If ObjectName = "FamilyForm" Then
            Return Entities.ViewActivity("tblFamily", "FamilyID", lngID).FirstOrDefault
        ElseIf ObjectName = "ChildForm" Then
            Return Entities.ViewActivity("tblChild", "ChildID", lngID).FirstOrDefault
        ElseIf ObjectName = "ProviderForm" Then
            Return Entities.ViewActivity("tblProvider", "ProviderID", lngID).FirstOrDefault
        ElseIf ObjectName = "ScheduleForm" Then
            ' For schedules, the detail audit row, when present, overwrites the date, user and
            ' detail of the table-level item. A new item is created if the table lookup found
            ' nothing.
            Dim detailItem = Entities.ViewActivity_ScheduleDetail(lngID).FirstOrDefault
            Dim returnItem = Entities.ViewActivity("tblSchedule", "ScheduleID", lngID).FirstOrDefault
            If detailItem IsNot Nothing Then
                If returnItem Is Nothing Then returnItem = New ViewActivityItem
                ' The detail text is split at "PRIOR": the first part drops the character just
                ' before it, and the second part starts at it. For "A=1 PRIOR A=0", priorIndex is
                ' 4, so the parts are "A=1" and "PRIOR A=0". Without "PRIOR", the whole text is
                ' the first part. When "PRIOR" is at index 0, Math.Max keeps the first part empty.
                Dim priorIndex = detailItem.Detail.IndexOf("PRIOR")
                Dim OldsubString = If(priorIndex < 0, detailItem.Detail, detailItem.Detail.Substring(0, Math.Max(priorIndex - 1, 0)))
                Dim NewsubString = If(priorIndex < 0, "", detailItem.Detail.Substring(priorIndex))
                returnItem.AuditDate = detailItem.AuditLogDate
                returnItem.AuditUser = detailItem.FirstName + " " + detailItem.LastName
                ' AuditDetail is built as HTML markup, with the two parts on separate lines.
                returnItem.AuditDetail = "<strong> Action: </strong>" + detailItem.Action + "<br><br><Strong> Detail: <br> <br> " + OldsubString + "<br><br>" + NewsubString + "</strong>"
            End If
            Return returnItem
        ElseIf ObjectName = "FamilyStatusForm" Then
            Return Entities.ViewActivity("tlnkFamilyStatus", "FamilyStatusID", lngID).FirstOrDefault
        ElseIf ObjectName = "ProviderStatusForm" Then
            Return Entities.ViewActivity("tlnkProviderStatus", "ProviderStatusID", lngID).FirstOrDefault
        ElseIf ObjectName = "FamilyNOAEditForm" Then
            Return Entities.ViewActivity("tlnkFamilyNOA", "FamilyNOAID", lngID).FirstOrDefault
        ElseIf ObjectName = "ChildLOAForm" Then
            Return Entities.ViewActivity("tlnkChildLOA", "ChildLOAID", lngID).FirstOrDefault
        ElseIf ObjectName = "FamilyReviewForm" Then
            Return Entities.ViewActivity("tlnkFamilyReminder", "FamilyReminderID", lngID).FirstOrDefault
        End If

        Return New ViewActivityItem
    End Function
    Public Function GetApplicationTitle() As String
        ' Reads the Value of the SystemOptions row named ApplicationTitle.
        Return Entities.SystemOptions.Where(Function(s) s.Name = "ApplicationTitle").FirstOrDefault.Value
    End Function
End Class

''' <summary>
''' The fixed text comes from overriding Message, so it does not depend on which constructor runs.
''' </summary>
Public Class NoUserSetException
    Inherits ApplicationException

    Public Sub New()
    End Sub

    Public Overrides ReadOnly Property Message As String
        Get
            Return "You cannot create a secure repository without setting a user.  Please specify a username."
        End Get
    End Property
End Class

''' <summary>
''' Each of the four rights exceptions has a default message naming the denied action, and a
''' constructor that takes custom text.
''' </summary>
Public Class CannotViewException
    Inherits ApplicationException

    Public Sub New()
        MyBase.New("The user cannot view this item.")
    End Sub
    Public Sub New(message As String)
        MyBase.New(message)
    End Sub

End Class
Public Class CannotAddException
    Inherits ApplicationException

    Public Sub New()
        MyBase.New("The user cannot add this item.")
    End Sub
    Public Sub New(message As String)
        MyBase.New(message)
    End Sub

End Class

Public Class CannotEditException
    Inherits ApplicationException

    Public Sub New()
        MyBase.New("The user cannot edit this item.")
    End Sub
    Public Sub New(message As String)
        MyBase.New(message)
    End Sub

End Class

Public Class CannotDeleteException
    Inherits ApplicationException

    Public Sub New()
        MyBase.New("The user cannot delete this item.")
    End Sub
    Public Sub New(message As String)
        MyBase.New(message)
    End Sub

End Class
