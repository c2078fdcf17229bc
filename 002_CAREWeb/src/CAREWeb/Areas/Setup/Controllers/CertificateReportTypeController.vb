' Serves the setup list for certificate report types using the generic EntityListController.
' Before each action, OnActionExecuting creates the repositories on a shared entity context,
' registers the report type validator, sets the display labels and column widths in ViewData, and
' sets the success messages. It then passes control to the base filter. BindModel updates a record
' from a posted form, limited to the names added to PropertyList.
Imports System.Web.Mvc
Imports CAREWeb.CAREWeb.Areas.Setup.Controllers

Namespace CAREWeb.Areas.Setup.Controllers
    Public Class CertificateReportTypeController
        Inherits EntityListController(Of CAREData.CertificateReportType)

#Region "Database Control Definitions"
        Private CertificateReportTypeRepository As CAREData.CertificateReportTypeRepository
#End Region

#Region "Action Filters"
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            'Initialize the repositories.
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            ' Built on CAREDataRepository.Entities, so it depends on the repository created just
            ' before it.
            CertificateReportTypeRepository = New CAREData.CertificateReportTypeRepository(CAREDataRepository.Entities, User.Identity.Name)

            'Set the primary repository for security purposes.
            SetPrimaryRepository(CertificateReportTypeRepository)

            'Set up validation.
            CustomPropertyObjectName = "SetupCertificateReportTypeForm"
            AddValidator(CertificateReportTypeRepository.CertificateReportTypeValidator)

            'Set up the EditDisplayTemplate variables.
            ViewData("SetupItem") = "CertificateReportType"
            ViewData("SetupItemDisplay") = "Certificate Report Type"
            ViewData("ActionButton_Width") = "7%"
            ' Name at 80%, Show at 7% and the 7% action column add up to 94%.
            ViewData("Name_Width") = "80%"
            ViewData("Show_Width") = "7%"

            'Set up success messages.
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            'Add user agent for detecting browser type
            ViewData("UserAgent") = Request.Headers("User-Agent")

            ' The base filter runs after the setup, so it can rely on the repositories and
            ' ViewData being ready.
            MyBase.OnActionExecuting(filterContext)
        End Sub
#End Region

#Region "Entity Binding"
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim CertificateReportTypeRecord As CAREData.CertificateReportType = CType(entityRecord, CAREData.CertificateReportType)
            ' Name and Show are added to the bound list; properties not in PropertyList are never taken from
            ' the form.
            PropertyList.Add("Name")
            PropertyList.Add("Show")
            ' TryUpdateModel reports whether model state is valid after binding, but fields may be
            ' changed even when it returns False. Both branches return the same object, because
            ' the cast does not make a copy.
            If TryUpdateModel(CertificateReportTypeRecord, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return CertificateReportTypeRecord
            End If
            Return entityRecord
        End Function
#End Region

#Region "Views"
        ' GET: /Setup/CertificateReportType/
        Function Index() As ActionResult
            Return View()
        End Function
#End Region

    End Class
End Namespace
