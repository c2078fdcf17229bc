' Serves a family's compliance records, the task rows under each compliance, and the family's
' reminders (FamilyReviewDate rows). OnActionExecuting builds the repositories for each request,
' and every action reads and writes through them. GET actions put specialist lists, the family ID
' and display data into ViewData and render forms. POST actions bind only a named set of form
' fields onto an entity and save it. They then return a partial view of the re-read record, the
' new ID as plain text, a redirect to ListContent, or a "Done" string.
#Region "Imports"

Imports System.Data.Entity.Core.Objects

#End Region

Imports CAREData
Imports System.Web.Mvc

Namespace CAREWeb.Areas.CaseManagement.Controllers
    <Authorize> Public Class FamilyComplianceController : Inherits SecureController

#Region "Properties"

        ''' <summary>
        ''' Built per request in OnActionExecuting with the current user name; the two repositories
        ''' below are taken from it, so they share its Entities context.
        ''' </summary>
        Private _CAREDataRepository As CAREDataRepository

        Private _FamilyRepository As FamilyRepository
        Private _FamilyComplianceRepository As FamilyComplianceRepository

#End Region

#Region "Methods"

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ' Runs after the base handler on each action, so every action below finds these fields
            ' set for the calling user; they are not set before this point.
            _CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)

            _FamilyRepository = _CAREDataRepository.FamilyRepository()
            _FamilyComplianceRepository = _CAREDataRepository.FamilyComplianceRepository()
        End Sub

        <HttpGet()>
        Function Add(familyID As Integer) As ActionResult
            ViewData("FamilyID") = familyID
            ViewData("Mode") = "Add"
            Return View()
        End Function

#Region "AddCompliance"

        <HttpGet()>
        Function ShowComplianceAdd(familyID As Integer) As ActionResult

            Dim _CAREEntities = _FamilyRepository.Entities
            ViewData("Specialists") = New SelectList(_FamilyRepository.Entities.Specialists.ToList, "ID", "Name", "")
            ViewData("FamilyID") = familyID
            ' Joins the primary first and last names with one space, e.g. "Ann" and "Lee" give
            ' "Ann Lee"; with no family of that ID, FirstOrDefault yields Nothing.
            ViewData("ParentName") = _FamilyRepository.Entities.Families.Where(Function(f) f.ID = familyID).Select(Function(f) f.PrimaryFirstName & " " & f.PrimaryLastName).FirstOrDefault()
            ' Only compliance tasks flagged Family = True are offered, with ID as the value and
            ' Name as the text.
            ViewData("AvailableFamilyCompliances") = New SelectList(_CAREEntities.ComplianceTasks.Where(Function(c) c.Family = True).ToList, "ID", "Name", "")

            ViewData("Mode") = "Add"
            ' The form gets a new, unsaved compliance already tied to the family and stamped with
            ' the current time as EntryDate.
            Return PartialView("_DetailForm", New FamilyCompliance() With {.FamilyID = familyID, .EntryDate = DateTime.Now})
        End Function

#End Region

#Region "AddReminder"

        <HttpGet()>
        Function ShowReminderAdd(familyID As Integer) As ActionResult

            Dim _CAREEntities = _FamilyRepository.Entities

            ViewData("Specialists") = New SelectList(_FamilyRepository.Entities.Specialists.ToList, "ID", "Name", "")
            ViewData("FamilyID") = familyID
            ViewData("ParentName") = _FamilyRepository.Entities.Families.Where(Function(f) f.ID = familyID).Select(Function(f) f.PrimaryFirstName & " " & f.PrimaryLastName).FirstOrDefault()

            ViewData("Mode") = "Add"
            ' Same pattern as ShowComplianceAdd, but the model is a FamilyReviewDate and no task
            ' list is offered.
            Return PartialView("_DetailFormReminder", New FamilyReviewDate() With {.FamilyID = familyID, .EntryDate = DateTime.Now})
        End Function

#End Region

#Region "EditCompliance"

        <HttpGet()>
        Function Edit(familyID As Integer, familyComplianceID As Integer) As ActionResult

            ' Compliance and reminder records are loaded through the family repository, while
            ' EditComplianceTask loads its row through the compliance repository.
            Dim _FamilyCompliance = _FamilyRepository.FamilyCompliance(familyComplianceID)

            ViewData("FamilyID") = familyID
            ViewData("Specialists") = New SelectList(_FamilyRepository.Entities.Specialists.ToList, "ID", "Name", "")

            Return View(_FamilyCompliance)
        End Function

#End Region

#Region "EditReminder"

        <HttpGet()>
        Function EditReminder(familyID As Integer, familyReminderID As Integer) As ActionResult

            Dim _FamilyReminder = _FamilyRepository.FamilyReminder(familyReminderID)

            ViewData("FamilyID") = familyID
            ViewData("Specialists") = New SelectList(_FamilyRepository.Entities.Specialists.ToList, "ID", "Name", "")

            Return View(_FamilyReminder)
        End Function

#End Region

#Region "EditComplianceTask"

        <HttpGet()>
        Function EditComplianceTask(familyID As Integer, familyComplianceTaskID As Integer) As ActionResult

            Dim _FamilyComplianceTask = _FamilyComplianceRepository.FamilyComplianceTask(familyComplianceTaskID)

            ViewData("FamilyID") = familyID

            Return View(_FamilyComplianceTask)
        End Function

#End Region

        <HttpPost()>
        Function CreateReminder(familyID As Integer, FamilyReminderData As FormCollection) As ActionResult

            Dim _FamilyReminder As FamilyReviewDate
            Try
                _FamilyReminder = New FamilyReviewDate
            Catch ex As Exception
                ' Falls back to the "New" view with a blank reminder if the entity cannot be
                ' constructed.
                Return View("New", New FamilyReviewDate)
            End Try

            ViewData("Mode") = "Add"

            _FamilyReminder.Family = _FamilyRepository.Find(familyID)

            ' The reminder ID is set here from GetNextID with the key "FamilyReviewID" before the
            ' row is added.
            _FamilyReminder.ID = Global.CAREWeb.Utilities.GetNextID("FamilyReviewID")

            ' Only these four fields are copied from the form. The Boolean result is not checked
            ' here, unlike UpdateReminder, so the save below runs whatever the binding outcome.
            TryUpdateModel(_FamilyReminder, New String() {"ReviewDate", "ReviewMemo", "CompletionDate", "SpecialistID"}, FamilyReminderData.ToValueProvider)

            Try
                Dim _CAREEntities = _FamilyRepository.Entities

                _CAREEntities.FamilyReviewDates.AddObject(_FamilyReminder)

                _CAREEntities.SaveChanges()

                ' Returns the new reminder ID as plain text, e.g. "57", for the caller to use.
                Return Content(_FamilyReminder.ID)
            Catch ex As Exception
                ProcessSystemError(ex)
                ' On a save failure the error goes to ProcessSystemError, and the "Add" view is
                ' shown with a blank FamilyCompliance.
                Return View("Add", New FamilyCompliance)
            End Try
        End Function

        <HttpPost()>
        Function Create(familyID As Integer, FamilyComplianceData As FormCollection) As ActionResult

            Dim _FamilyCompliance As FamilyCompliance
            Try
                _FamilyCompliance = _FamilyComplianceRepository.[New]()
            Catch ex As Exception
                Return View("New", New FamilyCompliance)
            End Try

            ViewData("Mode") = "Add"

            _FamilyCompliance.Family = _FamilyRepository.Find(familyID)

            ' Only DueDate and SpecialistID are taken from the posted form; the family was set
            ' just above from the route value.
            TryUpdateModel(_FamilyCompliance, New String() {"DueDate", "SpecialistID"}, FamilyComplianceData.ToValueProvider)

            Try
                ' Create returns the stored compliance, whose ID the task rows below refer to.
                _FamilyCompliance = _FamilyComplianceRepository.Create(_FamilyCompliance)

                Dim _CAREEntities = _FamilyRepository.Entities

                ' The compliance is saved first so its ID exists before the task rows that point
                ' to it are added. The ticked task IDs come joined by commas; each must parse as an Integer task ID.
                Dim selectedComplianceTask = FamilyComplianceData("AllowedFamilyCompliances").Split(","c)
                ' For example, a posted value "3,7" adds two task rows, with memos read from the
                ' form fields named "3" and "7". A missing "AllowedFamilyCompliances" field makes
                ' Split fail, and that failure is caught below.
                For Each taskID As Integer In selectedComplianceTask
                    _CAREEntities.FamilyComplianceTasks.AddObject(New FamilyComplianceTask With {.FamilyComplianceID = _FamilyCompliance.ID, .ComplianceTaskID = taskID, .Memo = FamilyComplianceData(taskID.ToString)})
                Next

                ' This second save stores only the task rows; the compliance itself was already
                ' stored by Create.
                _CAREEntities.SaveChanges()
                ViewData("FamilyID") = familyID

                ' Redirects to the list using the FamilyID stored on the compliance, not the route
                ' parameter.
                Return RedirectToAction("ListContent", New With {.FamilyID = _FamilyCompliance.FamilyID})

            Catch ex As Exception
                ProcessSystemError(ex)
                Return View("Add", New FamilyCompliance)
            End Try
        End Function

        <HttpPost()>
        Function Delete(familyID As Integer, ID As Integer) As String
            ' The lookup is outside the Try, so a failure here is not turned into the returned
            ' message.
            Dim _FamilyCompliance = _FamilyComplianceRepository.Find(ID)
            Try
                _FamilyComplianceRepository.Delete(_FamilyCompliance)
                ' The caller gets "Done" plus the family ID, e.g. "Done42", or the exception
                ' message text on failure.
                Return "Done" & familyID
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

        <HttpPost()>
        Function DeleteReminder(familyID As Integer, ID As Integer) As String

            ' First throws when no reminder has this ID, and that exception leaves the action,
            ' because the lookup is outside the Try.
            Dim _FamilyReminder = _FamilyRepository.Entities.FamilyReviewDates.First(Function(fr) fr.ID = ID)
            Try
                _FamilyRepository.Entities.DeleteObject(_FamilyReminder)
                _FamilyRepository.Entities.SaveChanges()

                Return "Done" & familyID
            Catch ex As Exception
                Return ex.Message

            End Try
        End Function

        <HttpGet()> Function List(familyID As Integer) As ActionResult
            ViewData("FamilyID") = familyID
            Return View()
        End Function

        <HttpGet()> Function ListContent(familyID As Integer) As ActionResult
            Dim _FamilyComplianceList = _FamilyRepository.FamilyCompliances(familyID)
            Dim _FamilyReminderList = _FamilyRepository.FamilyReminders(familyID)

            ViewData("FamilyID") = familyID
            ' Reminders are ordered with the newest ReviewDate first, and equal dates are ordered
            ' by ascending ID.
            ViewData("FamilyReminders") = _FamilyReminderList.OrderByDescending(Function(r) r.ReviewDate).ThenBy(Function(r) r.ID).ToList

            ' Compliances are ordered with the latest DueDate first.
            ViewData.Model = _FamilyComplianceList.OrderByDescending(Function(c) c.DueDate).ToList

            Return View()
        End Function

        <HttpGet()> Function Show(familyID As Integer, familycomplianceID As Integer) As ActionResult
            Dim _FamilyList = _FamilyRepository.FamilyCompliance(familycomplianceID)
            ViewData("Mode") = "Edit"
            ViewData("FamilyID") = familyID
            ViewData("ID") = familycomplianceID
            ViewData.Model = _FamilyList

            Return View(_FamilyList)
        End Function

        <HttpPost()>
        Function UpdateReminder(familyID As Integer, ID As Integer, familyReminderData As FormCollection) As ActionResult
            ' FirstOrDefault yields Nothing when no reminder has this ID.
            Dim _FamilyReminder = _FamilyRepository.Entities.FamilyReviewDates.Where(Function(f) f.ID = ID).FirstOrDefault

            ' Only these four fields are bound; the Boolean result decides below whether a save is
            ' tried.
            Dim recordUpdated = TryUpdateModel(_FamilyReminder, New String() {"ReviewDate", "ReviewMemo", "SpecialistID", "CompletionDate"}, familyReminderData.ToValueProvider)

            ViewData("Mode") = "Edit"
            ViewData("FamilyID") = familyID
            ViewData("ID") = ID

            ' Binding and save failures both go into ModelState under the key "message", and the
            ' partial view is rendered in either case.
            If (recordUpdated) Then
                Try
                    _FamilyRepository.Entities.SaveChanges()
                Catch ex As Exception
                    ModelState.AddModelError("message", "There was an error saving the family reminder: " & ex.Message)
                End Try
            Else
                ModelState.AddModelError("message", "There was an error updating the family reminder.  Please review the errors below.")
            End If

            ' Flags to the view that it is being rendered after a post.
            ViewData("PostUpdate") = True

            ' Re-read with Include("Specialist") so the partial view gets the stored record with
            ' its specialist loaded.
            _FamilyReminder = _FamilyRepository.Entities.FamilyReviewDates.Include("Specialist").Where(Function(f) f.ID = ID).FirstOrDefault
            Return PartialView("ShowReminder", _FamilyReminder)
        End Function

        <HttpPost()>
        Function Update(familyID As Integer, ID As Integer, familyComplianceData As FormCollection) As ActionResult
            Dim _FamilyCompliance = _FamilyComplianceRepository.Find(ID)

            ' Only DueDate and SpecialistID can change through this action.
            Dim recordUpdated = TryUpdateModel(_FamilyCompliance, New String() {"DueDate", "SpecialistID"}, familyComplianceData.ToValueProvider)

            ViewData("Mode") = "Edit"
            ViewData("FamilyID") = familyID
            ViewData("ID") = ID

            If (recordUpdated) Then
                Try
                    _FamilyCompliance = _FamilyComplianceRepository.Update(_FamilyCompliance)
                Catch ex As Exception
                    ModelState.AddModelError("message", "There was an error saving the family Compliance: " & ex.Message)
                End Try
            Else
                ModelState.AddModelError("message", "There was an error updating the family Compliance.  Please review the errors below.")
            End If

            ViewData("PostUpdate") = True

            ' Re-read after the update so the "Show" partial reflects what is stored rather than
            ' the bound copy.
            _FamilyCompliance = _FamilyComplianceRepository.Find(ID)
            Return PartialView("Show", _FamilyCompliance)
        End Function

        <HttpPost()>
        Function UpdateComplianceTask(familyID As Integer, familyComplianceID As Integer, ID As Integer, familyComplianceTaskData As FormCollection) As ActionResult
            Dim _FamilyComplianceTask = _FamilyComplianceRepository.FamilyComplianceTask(ID)
            ' Only CompletionDate and Memo can change on a task row.
            Dim recordUpdated = TryUpdateModel(_FamilyComplianceTask, New String() {"CompletionDate", "Memo"}, familyComplianceTaskData.ToValueProvider)

            ViewData("Mode") = "Edit"
            ViewData("FamilyID") = familyID
            ViewData("ID") = ID

            If (recordUpdated) Then
                Try

                    _FamilyComplianceTask = _FamilyComplianceRepository.UpdateFamilyComplianceTask(_FamilyComplianceTask)
                Catch ex As Exception
                    ModelState.AddModelError("message", "There was an error saving the family Compliance Task: " & ex.Message)
                End Try
            Else
                ModelState.AddModelError("message", "There was an error updating the family Compliance Task.  Please review the errors below.")
            End If

            ' Re-read the task row so the "ShowComplianceTask" partial shows the stored state,
            ' even when the save failed.
            _FamilyComplianceTask = _FamilyComplianceRepository.FamilyComplianceTask(ID)
            Return PartialView("ShowComplianceTask", _FamilyComplianceTask)
        End Function

#End Region
    End Class
End Namespace
