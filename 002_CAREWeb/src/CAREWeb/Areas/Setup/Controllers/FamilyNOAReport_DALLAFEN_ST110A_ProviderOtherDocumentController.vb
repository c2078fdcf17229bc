' Configures the inherited entity-list machinery for the provider other document entries of the
' Family NOA ST1-10A report. OnActionExecuting runs before each action: it creates the
' repositories for the current user, sets the primary repository and validator used when saving
' posted data, and supplies the view with labels and column widths. After that it hands off to the
' base handler. BindModel limits form binding to Name, NameSpanish and Code, which are the three
' data columns the list shows.
#Region "Imports"

Imports System.Web.Mvc
Imports CAREData

#End Region

Namespace CAREWeb.Areas.Setup.Controllers

    Public Class FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentController
        Inherits EntityListController(Of FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument)


#Region "Declarations & Initialization"

        ''' <summary>
        ''' Set by OnActionExecuting on every action. Actions depend on that setup having already
        ''' run.
        ''' </summary>
        Private FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentRepository As FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentRepository

#End Region

#Region "Action Results & Supporting Methods"

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

            '' setup most addressing repositories
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            ' Built from CAREDataRepository.Entities, so CAREDataRepository has to be created on
            ' the line before it.
            FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentRepository = New CAREData.FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentRepository(CAREDataRepository.Entities, User.Identity.Name)

            '' setup primary repository for save processing of HTTP Post back data
            SetPrimaryRepository(FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentRepository)

            CustomPropertyObjectName = "SetupProviderOtherDocuments_ST110AForm"
            ' The validator comes from the repository just created, which is why registration
            ' follows construction.
            AddValidator(FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentRepository.FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentValidator)

            '' setup common columns display
            ViewData("SetupItem") = "FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument"
            ViewData("SetupItemDisplay") = "Family NOA ST1-10A - Provider Other Document"
            ViewData("ActionButton_Width") = "7%"
            ViewData("Code_Width") = "7%"
            ViewData("Name_Width") = "40%"
            ' Widths are 7+7+40+40 = 94%, with the English and Spanish names given equal space.
            ViewData("NameSpanish_Width") = "40%"

            '' setup system messages
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            ' Holds Nothing when the request has no User-Agent header.
            ViewData("UserAgent") = Request.Headers("User-Agent")

            ' The base handler runs only once all of the controller-specific setup above is in
            ' place.
            MyBase.OnActionExecuting(filterContext)

        End Sub

        Public Overrides Function BindModel(entityRecord As Object, ByVal form As FormCollection) As Object

            Dim FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument As FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument
            FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument = CType(entityRecord, FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument)

            ' No Inactive flag is bound here, matching the absence of an Inactive column in the
            ' widths above.
            PropertyList.Add("Name")
            PropertyList.Add("NameSpanish")
            PropertyList.Add("Code")

            ' Only the listed properties are taken from the form values. On failure the validation
            ' errors remain in ModelState and the passed-in record is returned.
            If TryUpdateModel(FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument, PropertyList.ToArray, form.ToValueProvider()) Then
                Return FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument
            Else
                Return entityRecord
            End If

        End Function

#End Region

        Function Index() As ActionResult

            Return View()

        End Function

    End Class

End Namespace
