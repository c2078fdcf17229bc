' Configures the age-bracket setup screen on top of a generic list controller. Before each action
' it builds both repositories, registers the primary repository and validator with the base class,
' and fills ViewData with labels, column widths and messages. Create and update requests bind only
' the name and age bounds onto the given record.
Imports System.Web.Mvc
Imports CAREData


Namespace CAREWeb.Areas.Setup.Controllers
    Public Class AgeBracketController
        Inherits EntityListController(Of AgeBracket)

        ''' <summary>
        ''' Sets up the repositories and view settings before every action. Both repositories share
        ''' CAREDataRepository.Entities, and all values are set before MyBase.OnActionExecuting.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)
            Me.CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            Me.AgeBracketRepository = New CAREData.AgeBracketRepository(CAREDataRepository.Entities, User.Identity.Name)
            Me.SetPrimaryRepository(AgeBracketRepository)
            Me.CustomPropertyObjectName = "SetupAgeBracketForm"
            Me.AddValidator(AgeBracketRepository.AgeBracketValidator)
            Me.ViewData("SetupItem") = "AgeBracket"
            Me.ViewData("SetupItemDisplay") = "Age Bracket"
            ' Column widths add up to 94%: 7 + 53 + 17 + 17.
            Me.ViewData("ActionButton_Width") = "7%"
            Me.ViewData("Name_Width") = "53%"
            Me.ViewData("MinAge_Width") = "17%"
            Me.ViewData("MaxAge_Width") = "17%"
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."
            ' Request.Headers returns Nothing when the header is absent, so views reading
            ' UserAgent must allow a missing value.
            ViewData("UserAgent") = Request.Headers("User-Agent")

            MyBase.OnActionExecuting(filterContext)

        End Sub

        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As System.Web.Mvc.FormCollection) As Object

            Dim originalEntity = CType(entityRecord, AgeBracket)
            ' PropertyList is inherited from the base controller; these names are the only form
            ' fields TryUpdateModel may copy onto the record.
            PropertyList.Add("Name")
            PropertyList.Add("MinAge")
            PropertyList.Add("MaxAge")

            ' Binds Name, MinAge and MaxAge only. This entity has no Code. Bind errors stay in
            ' ModelState.
            If TryUpdateModel(originalEntity, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return originalEntity
            Else
                ' A record is returned either way, so callers detect a failed bind only through
                ' ModelState.
                Return entityRecord
            End If

        End Function

        ''' <summary>
        ''' Renders the view named after the action with no model; the page relies on the ViewData
        ''' filled in OnActionExecuting.
        ''' </summary>
        Function Index() As ActionResult
            Return View()
        End Function


        ''' <summary>
        ''' Assigned anew in OnActionExecuting on every request, so it is Nothing until that
        ''' override has run.
        ''' </summary>
        Private AgeBracketRepository As CAREData.AgeBracketRepository

    End Class

End Namespace
