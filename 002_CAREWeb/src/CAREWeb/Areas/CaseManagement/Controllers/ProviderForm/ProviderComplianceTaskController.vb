#Region "Imports"

Imports System.Web.Mvc
Imports CAREData

#End Region

Namespace CAREWeb.Areas.CaseManagement.Controllers.ProviderForm
    ''' <summary>
    ''' Controller for the tasks attached to a provider reminder, including the ajax action that
    ''' marks a task complete.
    ''' </summary>
    Public Class ProviderComplianceTaskController
        Inherits EntityListController(Of CAREData.ProviderComplianceTask)

#Region "Declarations"

        Private ProviderComplianceTaskRepository As ProviderComplianceTaskRepository
        Private ProviderComplianceRepository As ProviderReminderRepository

#End Region

#Region "Initialize"

        ''' <summary>
        ''' Initialize Repositories and other stuff
        ''' </summary>
        ''' <param name="filterContext"></param>
        ''' <remarks></remarks>

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            'set CAREDataRepository
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            'dbrepo cannot be constructed with a parent
            ProviderComplianceTaskRepository = CAREDataRepository.ProviderComplianceTaskRepository()
            ' This controller has no provider id from the route, so the reminder repository is
            ' built with parent 0.
            ProviderComplianceRepository = CAREDataRepository.ProviderReminderRepository(0)

            'set primary repository
            SetPrimaryRepository(ProviderComplianceTaskRepository)

            'set objectname for reading properties
            CustomPropertyObjectName = "ProviderComplianceTaskForm"

            'add validator
            AddValidator(ProviderComplianceTaskRepository.ProviderComplianceTaskValidator)

            'set messaging
            CreateSuccessMessage = "The compliance task record was successfully created."
            DeleteSuccessMessage = "The compliance task record was successfully deleted."
            UpdateSuccessMessage = "THe compliance task record was successfully updated."

            'execute normal onactionexcuting
            MyBase.OnActionExecuting(filterContext)

        End Sub

#End Region

        ''' <summary>
        ''' Bind the model according to list of field permission-properties
        ''' </summary>
        ''' <param name="entityRecord"></param>
        ''' <param name="form"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>

        Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
            ' Only ProviderID, Memo and CompletionDate are taken from the form, and both branches
            ' return this same instance.
            Dim dbUser As ProviderComplianceTask = entityRecord
            'update model with form values
            'add form items to property list since custom values from display templates
            'were assigned to form field values
            PropertyList.Add("ProviderID")
            PropertyList.Add("Memo")
            PropertyList.Add("CompletionDate")


            If TryUpdateModel(dbUser, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return dbUser
            Else
                Return entityRecord
            End If
        End Function

#Region "MarkComplete"

        ''' <summary>
        ''' handles marking a task as completed
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <HttpPost()>
        Public Function MarkComplete(ByVal providerComplianceTaskID As Integer) As JsonResult
            ' The repository returns the completion date it recorded, or Nothing when none was
            ' set.
            Dim completionDate As DateTime? = ProviderComplianceTaskRepository.MarkComplete(providerComplianceTaskID)
            ' The client always gets a completionDate field: the short date in the current
            ' culture's pattern, or an empty string.
            If completionDate.HasValue Then
                Return Json(New With {.completionDate = completionDate.Value.ToString("d")})
            Else
                Return Json(New With {.completionDate = ""})
            End If
        End Function

#End Region

    End Class
End Namespace
