' Manages a child's school records, built on a generic list controller. Before each action,
' OnActionExecuting builds the data repository for the signed-in user, finds parentId in the route
' data or the query string, scopes the school repository to it, and seeds the view data. Each
' action first puts the user's group rights for the school dates into the view data through
' GetDatesSecurityRights, then calls the base action. Create and Update bind a fixed set of form
' fields, turn the -1 "none" dropdown value into Nothing, and save. The Ajax actions return HTML
' option lists of a school's tracks and hours.
Imports System.Web
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.CaseManagement.Controllers
Public Class ChildSchoolController
    Inherits EntityListController(Of ChildSchool)

    ''' <summary>
    ''' Set on each request in OnActionExecuting. The user, group and security repositories below
    ''' are created on first use by GetDatesSecurityRights.
    ''' </summary>
    Dim ChildRepository As ChildRepository
    Dim ChildSchoolRepository As ChildSchoolRepository
    Dim UserRepository As UserRepository
    Dim GroupRepository As GroupRepository
    Dim SecurityRepository As SecurityRepository

    ' setup
    Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
        ChildRepository = CAREDataRepository.ChildRepository()
        ' A missing route value converts to 0, so the query string is checked next.
        Dim parentId As Integer = filterContext.RouteData.Values("parentId")
        If parentId = 0 Then
            parentId = filterContext.HttpContext.Request.QueryString("parentId")
        End If

        ' The school repository is scoped to the parent child's id and becomes the primary
        ' repository that the base actions use.
        ChildSchoolRepository = CAREDataRepository.ChildSchoolRepository(parentId)
        SetPrimaryRepository(ChildSchoolRepository)

        CustomPropertyObjectName = "ChildForm"
        AddValidator(ChildSchoolRepository.ChildSchoolValidations)

        CreateSuccessMessage = "The school was successfully created."
        DeleteSuccessMessage = "The school was successfully deleted."
        UpdateSuccessMessage = "The school was successfully updated."
        ' These start as empty lists. SchoolTracksPerSchool and SchoolHoursPerSchool supply the
        ' options once a school is chosen.
        ViewData("SchoolTracks") = New List(Of SchoolTrack)
        ViewData("SchoolHours") = New List(Of SchoolHour)

        ' The red flag status is looked up only for a real parent id. With parentId 0 the value is
        ' False.
        If parentId > 0 Then
            ViewData("RedFlagStatus") = ChildRepository.RedFlagStatus(parentId)
        Else
            ViewData("RedFlagStatus") = False
        End If

        ' The base setup runs last, so the primary repository and validators are already in place.
        MyBase.OnActionExecuting(filterContext)
    End Sub

    ' Bind the entity child records from the form collection,
    ' so they are available for validation and save.
    Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
        Dim entityChildRecord As ChildSchool = entityRecord
        ' Only these six properties are bound from the form, so other posted fields cannot change
        ' the record.
        PropertyList.Add("ChildID")
        PropertyList.Add("SchoolID")
        PropertyList.Add("SchoolTrackID")
        PropertyList.Add("SchoolHoursID")
        PropertyList.Add("StartDate")
        PropertyList.Add("StopDate")

        ' entityChildRecord refers to the same object as entityRecord, so both branches return the
        ' same instance.
        If TryUpdateModel(entityChildRecord, PropertyList.ToArray, form.ToValueProvider) Then
            Return entityChildRecord
        Else
            Return entityRecord
        End If

    End Function

    ' =======================================================================
    ' Overridden to inject the dates security rights into the view data.
    ' =======================================================================
    Public Overrides Function ListContent(Optional parentId As Integer = 0) As System.Web.Mvc.ActionResult
        GetDatesSecurityRights()

        Return MyBase.ListContent(parentId)
    End Function

    ' =======================================================================
    ' Overridden so that we can inject security info into the view data.
    ' =======================================================================
    Public Overrides Function Add(Optional parentId As Integer = 0) As ActionResult
        GetDatesSecurityRights()

        Return MyBase.Add(parentId)
    End Function

    ' =======================================================================
    ' Overridden so that we can inject security info into the view data.
    ' =======================================================================
    Public Overrides Function Edit(id As Integer, Optional parentId As Integer = 0, Optional url As String = "") As ActionResult
        GetDatesSecurityRights()

        Return MyBase.Edit(id, parentId, url)
    End Function

    ' =======================================================================
    ' Overridden so that we can inject security info into the view data.
    ' =======================================================================
    Public Overrides Function Delete(ByVal id As Integer, Optional parentId As Integer = 0) As ActionResult
        GetDatesSecurityRights()

        Return MyBase.Delete(id, parentId)
    End Function

    Public Overrides Function Create(form As FormCollection, Optional parentId As Integer = 0) As ActionResult
        ' The rights and client validations are set here as well, so the Add view they return on
        ' failure has them.
        GetDatesSecurityRights()
        SetClientSideValidations()

        ViewData("parentId") = parentId

        Dim entityRecord = New Object
        Try
            ' New can raise a ModelValidationException from security checks. In that case the
            ' errors are recorded and a blank record is built with CancelValidation switched on.
            ' The flag is then switched off again so that the Create call below is still
            ' validated.
            entityRecord = RepositoryInterface.New
        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, PrimaryRepository)
            PrimaryRepository.SecurityValidations.CancelValidation = True
            entityRecord = RepositoryInterface.New
            PrimaryRepository.SecurityValidations.CancelValidation = False
        End Try
        entityRecord = BindModel(entityRecord, form)

        ' The dropdowns use -1 for "if applicable", and this maps it to Nothing so no track or
        ' hours are stored. For example, a posted "-1" becomes Nothing and a posted "7" stays 7.
        entityRecord.SchoolTrackID = If(entityRecord.SchoolTrackID <> -1, entityRecord.SchoolTrackID, Nothing)
        entityRecord.SchoolHoursID = If(entityRecord.SchoolHoursID <> -1, entityRecord.SchoolHoursID, Nothing)

        ''id defaults to 0 in class. instances where this needs to be reset are caught here.
        If (entityRecord.ID IsNot Nothing) And (entityRecord.ID = 0) Then
            entityRecord.ID = form("ID")
        End If

        Try
            ' Create returns the saved record, and its ID is used in the redirect below.
            entityRecord = RepositoryInterface.Create(entityRecord)

            ' Outside inline listing, the notice is shown and the user is redirected to Show.
            ' Inline, Show is rendered directly with the record.
            If (InlineStyleListing = False) Then
                DisplayNotice(CreateSuccessMessage)
                Return RedirectToAction("Show", New With {.id = entityRecord.ID, .parentId = parentId})
            Else
                Return View("Show", entityRecord)
            End If
        Catch ex As ModelValidationException
            ' Add is shown again with the bound record, so the values the user entered are kept.
            ProcessValidationErrors(ex, PrimaryRepository)
            Return View("Add", entityRecord)
        Catch ex As Exception
            ProcessSystemError(ex)
            Return View("Add", entityRecord)
        End Try
    End Function

    Public Overrides Function Update(id As Integer, form As FormCollection, Optional parentId As Integer = 0) As ActionResult
        GetDatesSecurityRights()

        ViewData("parentId") = parentId
        SetClientSideValidations()
        ' The view data goes into TempData so the rights and parentId outlast the redirects to
        ' Show below.
        ViewData.CopyTo(TempData)

        Dim entityRecord = New Object
        Try
            ' If Find fails, the error is recorded and a blank record is built with security
            ' validation briefly cancelled. The request then ends with a redirect to Show or the
            ' Edit view, without binding or saving.
            entityRecord = RepositoryInterface.Find(id)
        Catch ex As CAREData.ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, PrimaryRepository)
            PrimaryRepository.SecurityValidations.CancelValidation = True
            entityRecord = RepositoryInterface.New
            PrimaryRepository.SecurityValidations.CancelValidation = False

            If (InlineStyleListing = False) Then
                Return RedirectToAction("Show", New With {.id = id, .parentId = parentId})
            Else
                Return View("Edit", entityRecord)
            End If
        Catch ex As Exception
            ProcessSystemError(ex)
            PrimaryRepository.SecurityValidations.CancelValidation = True
            entityRecord = RepositoryInterface.New
            PrimaryRepository.SecurityValidations.CancelValidation = False

            If (InlineStyleListing = False) Then
                Return RedirectToAction("Show", New With {.id = id, .parentId = parentId})
            Else
                Return View("Edit", entityRecord)
            End If
        End Try

        entityRecord = BindModel(entityRecord, form)

        ' The same -1 to Nothing mapping as in Create.
        entityRecord.SchoolTrackID = If(entityRecord.SchoolTrackID <> -1, entityRecord.SchoolTrackID, Nothing)
        entityRecord.SchoolHoursID = If(entityRecord.SchoolHoursID <> -1, entityRecord.SchoolHoursID, Nothing)

        Try
            ' Update returns the saved record, and its ID is used in the redirect.
            entityRecord = RepositoryInterface.Update(entityRecord)
            If (InlineStyleListing = False) Then
                DisplayNotice(UpdateSuccessMessage)
                Return RedirectToAction("Show", New With {.id = entityRecord.ID, .parentId = parentId})
            Else
                Return View("Show", entityRecord)
            End If
        Catch ex As CAREData.ModelValidation.ModelValidationException
            ' Outside inline listing, a validation failure also redirects to Show for the same id.
            ' Inline, Edit is shown again with the bound record.
            ProcessValidationErrors(ex, PrimaryRepository)
            If (InlineStyleListing = False) Then
                Return RedirectToAction("Show", New With {.id = entityRecord.ID, .parentId = parentId})
            Else
                Return View("Edit", entityRecord)
            End If
        Catch ex As Exception
            ProcessSystemError(ex)
            If (InlineStyleListing = False) Then
                Return RedirectToAction("Show", New With {.id = entityRecord.ID, .parentId = parentId})
            Else
                Return View("Edit", entityRecord)
            End If
        End Try

    End Function

    ' Ajax call for the school track dropdrown as the school id changes.
    <HttpPostAttribute()> Public Function SchoolTracksPerSchool(form As FormCollection) As ActionResult

        Dim selectList As String = ""

        ' The first option carries -1, which Create and Update turn into Nothing. Ids and names
        ' are HTML-encoded before they go into the markup.
        selectList = "<option value=""-1"">School track (if applicable)</option>"
        ' The school id is taken as posted in the form field schoolID.
        For Each schoolTrack As SchoolTrack In ChildSchoolRepository.SchoolTracks(form("schoolID"))
            selectList = selectList & "<option value=""" & HttpUtility.HtmlAttributeEncode(schoolTrack.ID.ToString) & """>" & HttpUtility.HtmlEncode(schoolTrack.Name) & "</option>"
        Next

        Return Content(selectList, "text/html")

    End Function

    ' Ajax call for the school hours dropdown when the school changes.
    Public Function SchoolHoursPerSchool(form As FormCollection) As ActionResult

        Dim selectList As String = ""

        ' Built the same way as the track list, with the -1 placeholder first.
        selectList = "<option value=""-1"">School hours (if applicable)</option>"
        For Each schoolHour As SchoolHour In ChildSchoolRepository.SchoolHours(form("schoolID"))
            selectList = selectList & "<option value=""" & HttpUtility.HtmlAttributeEncode(schoolHour.ID.ToString) & """>" & HttpUtility.HtmlEncode(schoolHour.Name) & "</option>"
        Next

        Return Content(selectList, "text/html")

    End Function

    ' Ajax call to get the detail for the school display.
    Public Function SchoolDetail(id As Integer) As ActionResult
        ' The school id is passed to the view under the key parentID.
        ViewData("parentID") = id
        Return View()
    End Function

    ' Puts the current user's group rights to the school dates into the view data.
    Sub GetDatesSecurityRights()

        ' Each repository is created once per controller instance and reused when several actions
        ' call this method.
        If UserRepository Is Nothing Then
            UserRepository = CAREDataRepository.UserRepository()
        End If

        If GroupRepository Is Nothing Then
            GroupRepository = CAREDataRepository.GroupRepository()
        End If

        If SecurityRepository Is Nothing Then
            SecurityRepository = CAREDataRepository.SecurityRepository
        End If

        ' The current user comes from the child repository's UserID, and their group from that
        ' user's GroupID.
        Dim user As User = UserRepository.Find(ChildRepository.UserID)
        Dim group As CAREData.Group = GroupRepository.Find(user.GroupID)

        ' The rights are looked up for the object "ChildSchoolDatesForm" and the group's name.
        ViewData("DatesSecurityRights") = SecurityRepository.FindObjectRights("ChildSchoolDatesForm", group.Name)

    End Sub

End Class
End Namespace
