' Serves the setup list for fixed fee types, each a code and a name. It overrides delete so that
' validation errors are shown rather than thrown. OnActionExecuting builds the repository,
' validator and view settings before every action, and BindModel and Delete rely on them through
' the base members PrimaryRepository and RepositoryInterface.
Imports CAREData
Imports System.Web.Mvc
Imports System.Data.SqlClient
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Setup.Controllers

Public Class FixedFeeTypeController
    Inherits EntityListController(Of FixedFeeType)

    Private FixedFeeTypeRepository As FixedFeeTypeRepository

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
        FixedFeeTypeRepository = New FixedFeeTypeRepository(CAREDataRepository.Entities, User.Identity.Name)
        ' Hands the repository to the base controller. It is built just above from the shared
        ' CAREDataRepository entities, so both work on the same data set.
        SetPrimaryRepository(FixedFeeTypeRepository)
        CustomPropertyObjectName = "SetupFixedFeeTypeForm"
        AddValidator(FixedFeeTypeRepository.FixedFeeTypeValidator)
        ViewData("SetupItem") = "FixedFeeType"
        ViewData("SetupItemDisplay") = "Fixed Fee Type"
        ViewData("ActionButton_Width") = "7%"
        ViewData("Code_Width") = "7%"
        ViewData("Name_Width") = "80%"
        CreateSuccessMessage = "The entry was successfully created."
        DeleteSuccessMessage = "The entry was successfully deleted."
        UpdateSuccessMessage = "The entry was successfully updated."
        ViewData("UserAgent") = Request.Headers("User-Agent")
        MyBase.OnActionExecuting(filterContext)
    End Sub

    Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object

        Dim fm As FixedFeeType = CType(entityRecord, FixedFeeType)

        PropertyList.Add("Name")
        PropertyList.Add("Code")


        ' Only Name and Code are bound from the form.
        If TryUpdateModel(fm, PropertyList.ToArray(), form.ToValueProvider()) Then
            Return fm
        End If
        Return entityRecord

    End Function

    ' GET: /Setup/FixedFeeType/

    Overloads Function Index() As ActionResult
        Return View()
    End Function

    ''' <summary>
    ''' Works in two guarded steps, find and then delete, each catching only
    ''' ModelValidationException. Any other exception leaves the action unhandled.
    ''' </summary>
    Public Overrides Function Delete(ByVal id As Integer, Optional ByVal parentId As Integer = Nothing) As ActionResult

        SetClientSideValidations()
        ViewData("parentId") = parentId

        Dim efm As FixedFeeType
        Try
            efm = RepositoryInterface.Find(id)
        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, PrimaryRepository)
            PrimaryRepository.SecurityValidations.CancelValidation = True
            ' With no record found, a blank new record fills the Show view instead of the
            ' requested one.
            Return View("Show", RepositoryInterface.[New]())
        End Try

        Try
            RepositoryInterface.Delete(efm)
        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, PrimaryRepository)
            If InlineStyleListing = False Then
                DisplayNotice(ex.Message)
                ' Called without a parentId, the action redirects to ListContent with parentId 0.
                Return RedirectToAction("ListContent", New With {
                    .parentId = parentId
                })
            Else
                DisplayNotice(ex.Message)
                Return View("Show", efm)
            End If

        End Try

        ' Reached only when neither step threw, and returns the text as plain content.
        Return Content(DeleteSuccessMessage)

    End Function

End Class

End Namespace
