' Maintains user groups: it creates and renames groups, sets their license-expiration notice flag,
' checks for duplicate group or role names, and copies one group's rights to another through a
' stored procedure. Every action depends on OnActionExecuting having built the per-request
' CAREDataRepository, because all queries and saves go through its Entities context. Entity writes
' go through the local SaveChanges. It first runs a PostgreSQL function that records the current
' user ID on the store connection, then saves the context on that same open connection, and closes
' it afterwards.
Imports System.Linq
Imports System.Web.Mvc
Imports System.Web.Security
Imports System.Data.Entity.Core
Imports CAREData

Namespace CAREWeb.Areas.UtilitiesArea.Controllers
    Public Class GroupController
        Inherits SecureController

        ''' <summary>
        ''' Rebuilt for every action from the shared context and the signed-in user's name, so no
        ''' action can use it before OnActionExecuting runs.
        ''' </summary>
        Public CAREDataRepository As CAREDataRepository

        ''' <summary>
        ''' The base call runs before the repository is built, the reverse of the order
        ''' ProgramTransferController uses.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            'Initialize repositories
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            'Set primary repository for new entities
            Me.SetPrimaryRepository(CAREDataRepository)
        End Sub

#Region " Index "

        '
        ' GET: Utilities/Group
        Function Index() As ActionResult

            Return View()
        End Function

#End Region

#Region " NewGroup "

        <HttpPost>
        Public Function NewGroup(form As FormCollection) As ActionResult
            ' Duplicate names are not rejected here; GroupExists is the separate lookup for that.
            Dim Group As New Group
            Group.Name = form("groupName")
            Group.DisplayLicenseExpirationNotice = Global.CAREWeb.Utilities.GetCheckboxValue(form("DisplayLicenseExpirationNotice"))
            CAREDataRepository.Entities.AddToGroups(Group)
            Me.SaveChanges()
            ' After saving, the browser goes to the Security controller's Index rather than back
            ' to this controller.
            Return RedirectToRoute(New With {.area = "Utilities", .controller = "Security", .action = "Index"})
        End Function

#End Region

#Region " Edit "

        <HttpPost>
        Public Function Edit(form As FormCollection) As ActionResult

            'Components
            Dim GroupID As Integer = Integer.Parse(form("Id").ToString())


            ' Integer.Parse throws on a missing or non-numeric Id before this query runs; a
            ' well-formed but unknown ID gives a 404 instead.
            Dim currentgroup = (From g In CAREDataRepository.Entities.Groups Where (g.ID = GroupID)).FirstOrDefault
            If currentgroup Is Nothing Then
                Return HttpNotFound()
            End If
            'bind Name property
            currentgroup.Name = form("Name")

            ' The name comes from the field "Name" here but from "groupName" in NewGroup.
            currentgroup.DisplayLicenseExpirationNotice = Global.CAREWeb.Utilities.GetCheckboxValue(form("DisplayLicenseExpirationNotice"))
            Me.SaveChanges()

            ' Always answers True once SaveChanges returns without throwing.
            Return Me.Content(True)
        End Function

        <HttpGet>
        Public Function Edit(Id As Integer) As ActionResult

            'get matching group
            Dim FindGroup = (From g In CAREDataRepository.Entities.Groups Where (g.ID = Id)).FirstOrDefault

            ' An unknown Id hands Nothing to the partial view rather than returning 404 as the
            ' POST Edit does.
            Return PartialView(FindGroup)
        End Function
        <HttpGet>
        Public Function GroupExists(groupName As String, Id As Integer) As JsonResult
            ' Ignores the group being edited so it cannot clash with itself. Example: if only
            ' group 5 is named Admin, checking Admin with Id 5 gives False and with Id 7 gives
            ' True.
            Dim result As Boolean = (From g In CAREDataRepository.Entities.Groups Where g.ID <> Id And g.Name = groupName).Count > 0
            Return Json(result, "text/json", JsonRequestBehavior.AllowGet)
        End Function
#End Region
#Region " New Group"
        <HttpGet>
        Public Function NewGroup() As ActionResult
            Return PartialView()
        End Function

#End Region
#Region " Copy Group Rights"
        <HttpGet>
        Public Function CopyGroupRights() As ActionResult

            ' Both dropdowns come from separate queries over every group, with ID as value, Name
            ' as text and nothing preselected.
            ViewData("GroupsFrom") = New SelectList((From g In CAREDataRepository.Entities.Groups).ToList, "ID", "Name", "")

            ViewData("GroupsTo") = New SelectList((From g In CAREDataRepository.Entities.Groups).ToList, "ID", "Name", "")

            Return PartialView()
        End Function
        ''' <summary>
        ''' Runs spCopyGroupRights directly on the context's connection, so the user-context step in
        ''' SaveChanges is not performed for this change. It answers True unless the procedure call
        ''' throws.
        ''' </summary>
        <HttpPost>
        Public Function CopyGroupRights(GroupsFrom As Integer, GroupsTo As Integer) As ActionResult
            ' Initialize Utilities
            Dim Utilities As New DatabaseUtilities(CAREDataRepository.Entities.Connection)

            'Create the parameters
            Dim parameterFromGroup As New SqlClient.SqlParameter("intFromGroup", GroupsFrom)
            ' The parameter names must match the stored procedure's argument names.
            Dim parameterTOGroup As New SqlClient.SqlParameter("intToGroup", GroupsTo)

            'Execute procedure
            Utilities.ExecuteProcedure("spCopyGroupRights", parameterFromGroup, parameterTOGroup)

            'Return result
            Return Content(True)
        End Function
        <HttpGet>
        Public Function RoleExits(roleName As String) As ActionResult
            ' Asks the ASP.NET role provider, not the Groups table, and copies the answer into
            ' ViewData before serializing it.
            ViewData("RoleExists") = Roles.RoleExists(roleName)

            Return Json(ViewData("RoleExists"), "text/json", JsonRequestBehavior.AllowGet)
        End Function
#End Region
#Region " SaveChanges "

        ''' <summary>
        ''' The user ID is set on the underlying store connection and the context save reuses that
        ''' open connection, so the user context applies to the save's statements.
        ''' </summary>
        Protected Sub SaveChanges()

            'Save Changes
            Dim _CAREEntityConnection = CType(CAREDataRepository.Entities.Connection, EntityClient.EntityConnection)
            Dim _CAREDbConnection As System.Data.Common.DbConnection = _CAREEntityConnection.StoreConnection
            Try
                Dim _CAREContextInfo As System.Data.Common.DbCommand = _CAREDbConnection.CreateCommand()

                ' Uses PostgreSQL named-argument call syntax; ExecuteNonQuery discards the
                ' function's result set.
                _CAREContextInfo.CommandText = "SELECT * FROM ""spSetUserContextInfo""(""criUserID"" => @criUserID)"
                _CAREContextInfo.CommandType = CommandType.Text

                'Provide the CommandText and the Parameters to execute as a PostgreSQL function
                _CAREContextInfo.Parameters.Add(New Npgsql.NpgsqlParameter("criUserID", CAREDataRepository.UserID))

                ' Opening the entity connection also opens its store connection, so the context
                ' command and the save share one session. The Finally block closes it again even
                ' when a step fails.
                _CAREEntityConnection.Open()
                _CAREContextInfo.ExecuteNonQuery()

                CAREDataRepository.Entities.SaveChanges()

            Catch ex As Exception
                Throw
            Finally
                _CAREEntityConnection.Close()
            End Try

        End Sub

#End Region

    End Class
End Namespace
