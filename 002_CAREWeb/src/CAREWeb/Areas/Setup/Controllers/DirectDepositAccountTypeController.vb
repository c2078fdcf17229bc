' Drives the setup list screen for direct deposit account types on top of the inherited
' entity-list controller. Before every action, OnActionExecuting builds the repositories for the
' signed-in user, registers the primary repository and its validator, and fills ViewData with the
' item name, column widths and success messages. Only after that does the base handler run. On
' post back, BindModel copies just Name, Code, ExportCode and Inactive from the form onto the
' record being saved.
#Region "Imports"

Imports System.Web.Mvc
Imports CAREData

#End Region

Namespace CAREWeb.Areas.Setup.Controllers

    Public Class DirectDepositAccountTypeController
        Inherits EntityListController(Of DirectDepositAccountType)


#Region "Declarations & Initialization"

        ''' <summary>
        ''' Assigned afresh in OnActionExecuting before each action, so it holds nothing usable
        ''' until that method has run.
        ''' </summary>
        Private DirectDepositAccountTypeRepository As DirectDepositAccountTypeRepository

#End Region

#Region "Action Results & Supporting Methods"

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

            '' setup most addressing repositories
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            ' Both repositories receive User.Identity.Name, so the work done through them is tied
            ' to the current user.
            DirectDepositAccountTypeRepository = New CAREData.DirectDepositAccountTypeRepository(CAREDataRepository.Entities, User.Identity.Name)

            '' setup primary repository for save processing of HTTP Post back data
            SetPrimaryRepository(DirectDepositAccountTypeRepository)

            CustomPropertyObjectName = "SetupDirectDepositAccountTypeForm"
            AddValidator(DirectDepositAccountTypeRepository.DirectDepositAccountTypeValidator)

            '' setup common columns display
            ViewData("SetupItem") = "DirectDepositAccountType"
            ViewData("SetupItemDisplay") = "Direct Deposit Account Type"
            ' The five column widths add up to 94% (7+7+7+66+7), leaving the rest of the row
            ' unassigned.
            ViewData("ActionButton_Width") = "7%"
            ViewData("Code_Width") = "7%"
            ViewData("ExportCode_Width") = "7%"
            ViewData("Name_Width") = "66%"
            ViewData("Inactive_Width") = "7%"


            '' setup system messages
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            ' If the request carries no User-Agent header, the header lookup yields Nothing and
            ' that is what the view receives.
            ViewData("UserAgent") = Request.Headers("User-Agent")

            ' Called last so the base handling sees the repository, validator, view data and
            ' messages already set.
            MyBase.OnActionExecuting(filterContext)

        End Sub

        Public Overrides Function BindModel(entityRecord As Object, ByVal form As FormCollection) As Object

            Dim DirectDepositAccountType As DirectDepositAccountType
            DirectDepositAccountType = CType(entityRecord, DirectDepositAccountType)

            PropertyList.Add("Name")
            PropertyList.Add("Code")
            PropertyList.Add("ExportCode")

            PropertyList.Add("Inactive")

            ' TryUpdateModel binds only the names in PropertyList, so other posted fields are
            ' ignored. When it fails, the errors stay in ModelState and the caller gets
            ' entityRecord back.
            If TryUpdateModel(DirectDepositAccountType, PropertyList.ToArray, form.ToValueProvider()) Then
                Return DirectDepositAccountType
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
