' Handles compliance task records on top of the generic entity-list controller. Each request first
' builds the data repository for the current user and registers the task repository, validator and
' messages with the base class. Form posts bind only a fixed set of properties. A separate POST
' action marks a task complete and returns the resulting date as JSON.
Imports CAREData
Imports System.Web.Mvc

Namespace CAREWeb.Areas.CaseManagement.Controllers.ScheduleForm
    ''' <summary>
    ''' Compliance tasks. This repository is not scoped to a parent schedule, unlike the compliance
    ''' controller's.
    ''' </summary>
    Public Class ScheduleComplianceTaskController
        Inherits EntityListController(Of ScheduleComplianceTask)
        Private ScheduleComplianceTaskRepository As ScheduleComplianceTaskRepository
        Private ScheduleComplianceRepository As ScheduleComplianceRepository

        ''' <summary>
        ''' The repositories, validator, form name and messages are set for each request, before the
        ''' base handler runs, so they are already in place when it does.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            ScheduleComplianceTaskRepository = CAREDataRepository.ScheduleComplianceTaskRepository()
            ScheduleComplianceRepository = CAREDataRepository.ScheduleComplianceRepository()

            SetPrimaryRepository(ScheduleComplianceTaskRepository)
            CustomPropertyObjectName = "ScheduleComplianceTaskForm"
            AddValidator(ScheduleComplianceTaskRepository.ScheduleComplianceTaskValidator)

            CreateSuccessMessage = "The compliance task record was successfully created."
            DeleteSuccessMessage = "The compliance task record was successfully deleted."
            UpdateSuccessMessage = "THe compliance task record was successfully updated."

            MyBase.OnActionExecuting(filterContext)
        End Sub

        ''' <summary>
        ''' Only these three properties are taken from the form; all other fields keep their current
        ''' values.
        ''' </summary>
        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As System.Web.Mvc.FormCollection) As Object
            Dim ScheduleComplianceTask As ScheduleComplianceTask = entityRecord
            PropertyList.Add("ScheduleID")
            PropertyList.Add("Memo")
            PropertyList.Add("CompletionDate")

            ' TryUpdateModel returns False when binding or validation of the listed properties
            ' fails. Both branches return the same object, because both variables refer to the one
            ' record.
            If TryUpdateModel(ScheduleComplianceTask, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return ScheduleComplianceTask
            Else
                Return entityRecord
            End If

        End Function

        <System.Web.Mvc.HttpPost()>
        Public Function MarkComplete(ByVal scheduleComplianceTaskID As Integer) As JsonResult
            ' The repository returns a nullable date. A value means the task now has a completion
            ' date.
            Dim CompletionDate = ScheduleComplianceTaskRepository.MarkComplete(scheduleComplianceTaskID)
            If CompletionDate.HasValue Then
                ' "d" is the current culture's short date pattern.
                Return Json(New With {.completionDate = CompletionDate.Value.ToString("d")})
            Else
                ' An empty string is sent when no date is returned, so the JSON always carries the
                ' completionDate key.
                Return Json(New With {.completionDate = ""})
            End If

        End Function

    End Class
End Namespace
