' Provides the setup list page for bank account records on top of the generic
' EntityListController. Before every action, OnActionExecuting builds the per-request
' repositories, registers the bank account validator, and fills ViewData with the item labels and
' column widths that the shared templates read. Only after that does it hand control to the base
' filter. BindModel copies a fixed set of bank fields from a posted form onto a record, and Index
' serves the page.
Imports System.Web.Mvc
Imports CAREWeb.CAREWeb.Areas.Setup.Controllers

Namespace CAREWeb.Areas.Setup.Controllers
    public class BankAccountController
        Inherits EntityListController(Of CAREData.BankAccount)

#Region "Database Control Definitions"
        Private BankAccountRepository As CAREData.BankAccountRepository
#End Region

#Region "Action Filters"
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            'Initialize the repositories.
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            ' The bank account repository is built over the same Entities as CAREDataRepository,
            ' so both work on one context. CAREDataRepository must therefore be created first.
            BankAccountRepository = New CAREData.BankAccountRepository(CAREDataRepository.Entities, User.Identity.Name)

            'Set the primary repository for security purposes.
            SetPrimaryRepository(BankAccountRepository)

            'Set up validation.
            CustomPropertyObjectName = "SetupBankAccountForm"
            AddValidator(BankAccountRepository.BankAccountValidator)

            'Set up the EditDisplayTemplate variables.
            ViewData("SetupItem") = "BankAccount"
            ViewData("SetupItemDisplay") = "Bank Account"
            ' Widths are percentage strings. Name at 87% plus the 7% action column accounts for
            ' 94%.
            ViewData("ActionButton_Width") = "7%"
            ViewData("Name_Width") = "87%"

            'Set up success messages.
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            'Add user agent for detecting browser type
            ViewData("UserAgent") = Request.Headers("User-Agent")

            ' The base filter runs last so that it sees the repositories, validator, messages and
            ' ViewData prepared above.
            MyBase.OnActionExecuting(filterContext)
        End Sub
#End Region

#Region "Entity Binding"
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim BankAccountRecord As CAREData.BankAccount = CType(entityRecord, CAREData.BankAccount)
            ' These names are appended to the inherited PropertyList, and the whole list goes to
            ' TryUpdateModel. A posted field whose name is not in the list is ignored.
            PropertyList.Add("Name")
            PropertyList.Add("Code")
            PropertyList.Add("BankName")
            PropertyList.Add("Address1")
            PropertyList.Add("Address2")
            PropertyList.Add("City")
            PropertyList.Add("State")
            PropertyList.Add("ZipCode")
            PropertyList.Add("BankIdentificationNumber1")
            PropertyList.Add("BankIdentificationNumber2")
            PropertyList.Add("TransitNumber")
            PropertyList.Add("BankAccountNumber")
            PropertyList.Add("GeneralLedgerNumber")
            PropertyList.Add("NextCheckNumber")
            ' TryUpdateModel returns the model state's validity, and it may already have changed
            ' fields when it returns False. CType does not copy a reference, so both returns give
            ' the same instance, and failures show only through ModelState.
            If TryUpdateModel(BankAccountRecord, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return BankAccountRecord
            End If
            Return entityRecord
        End Function
#End Region

#Region "Views"
        ' GET: /Setup/BankAccount/
        Function Index() As ActionResult
            Return View()
        End Function
#End Region

    End Class
End Namespace
