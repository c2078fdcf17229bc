' MVC controller for the need-status records attached to a family, reached through a parent id in
' the route. OnActionExecuting runs before every action and builds a repository scoped to that
' parent id, so each action works only with that parent's records. Add, Create, Update and Delete
' share one pattern: when the repository throws a validation exception on New, CancelValidation is
' set so a blank record can still be built for the view. Create and Update then either redirect to
' Show or, for inline listings, render Show with a flattened list item.
Imports CAREData
Imports System.Web.Mvc
Imports CAREData.EntityModel
Imports System.Data.Entity

Namespace CAREWeb.Areas.CaseManagement.Controllers

    Public Class FamilyNeedStatusController
        Inherits EntityListController(Of FamilyNeedStatus)

        ''' <summary>
        ''' Assigned fresh on each request in OnActionExecuting, so it always belongs to the current
        ''' route's parent id.
        ''' </summary>
        Dim FamilyNeedStatusRepository As FamilyNeedStatusRepository

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            ' The repository is built before the base handler runs, because the base class and
            ' every action depend on the primary repository and validators set up here.
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            ' A missing route value converts to 0, and a non-numeric one fails the conversion, so
            ' parentId must be an integer or absent.
            Dim parentId As Integer = filterContext.RouteData.Values("parentId")

            FamilyNeedStatusRepository = CAREDataRepository.FamilyNeedStatusRepository(parentId)
            SetPrimaryRepository(FamilyNeedStatusRepository)
            CustomPropertyObjectName = "FamilyNeedStatusForm"
            AddValidator(FamilyNeedStatusRepository.FamilyNeedStatusValidations)
            CreateSuccessMessage = "The need status record was successfully created."
            DeleteSuccessMessage = "The need status record was successfully deleted."
            UpdateSuccessMessage = "The need status record was successfully updated."
            MyBase.OnActionExecuting(filterContext)
        End Sub

        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim e As FamilyNeedStatus = entityRecord

            ' Only these five properties are bound from the form, so ID and any other fields
            ' posted by the client are ignored here.
            PropertyList.Add("FamilyID")
            PropertyList.Add("NeedStatusID")
            PropertyList.Add("FamilyMemberID")
            PropertyList.Add("StatusStartDate")
            PropertyList.Add("StatusStopDate")


            ' e and entityRecord are the same instance, so both returns give the caller the record
            ' with whatever binding applied; the result of TryUpdateModel only decides which
            ' return runs.
            If TryUpdateModel(e, PropertyList.ToArray, form.ToValueProvider) Then
                Return e
            End If
            Return entityRecord
        End Function


        Public Overrides Function Add(Optional parentId As Integer = 0) As ActionResult
            ' Loads the custom property definitions for this form before its client-side rules are
            ' read on the next lines.
            FamilyNeedStatusRepository.CustomPropertiesValidations.GetCustomProperties(CustomPropertyObjectName, True)
            Dim clientSideValidations As New List(Of CAREData.ModelValidation.ValidationBase)
            clientSideValidations.AddRange(FamilyNeedStatusRepository.FamilyNeedStatusValidations.ClientSideValidations)
            clientSideValidations.AddRange(FamilyNeedStatusRepository.CustomPropertiesValidations.ClientSideValidations)

            ViewData("ClientSideValidations") = clientSideValidations
            ViewData("parentId") = parentId
            ViewData("ParentList") = FamilyNeedStatusRepository.ParentsList(parentId)

            Dim rec As FamilyNeedStatus
            Try
                ' If security validation rejects creating a record, its errors are recorded and
                ' the call is retried with CancelValidation set, so the Add view still gets an
                ' empty record along with the error messages.
                rec = RepositoryInterface.New()
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, Me.PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                rec = RepositoryInterface.New()
            End Try

            Return View(rec)
        End Function

        Public Overrides Function Edit(id As Integer, Optional parentId As Integer = 0, Optional url As String = "") As ActionResult
            ' The Edit view needs the parent list, and the base Edit does not supply it.
            ViewData("ParentList") = FamilyNeedStatusRepository.ParentsList(parentId)
            Return MyBase.Edit(id, parentId, url)
        End Function


        Public Overrides Function ListContent(Optional parentId As Integer = 0) As ActionResult
            ViewData("parentId") = parentId
            Dim data As List(Of FamilyNeedStatusList_Item)

            ' On any failure the view receives an empty list instead of Nothing, with the error
            ' already reported.
            Try
                data = FamilyNeedStatusRepository.NeedStatusList(parentId)
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, Me.PrimaryRepository)
                data = New List(Of FamilyNeedStatusList_Item)
            Catch ex As Exception
                ProcessSystemError(ex)
                data = New List(Of FamilyNeedStatusList_Item)
            End Try

            Return View(data)
        End Function

        Public Overrides Function Create(form As FormCollection, Optional parentId As Integer = 0) As ActionResult
            ViewData("parentId") = parentId

            SetClientSideValidations()

            ' rec is typed Object so the late-bound members used below (ID, NeedStatus, Family)
            ' resolve on the bound record at run time.
            Dim rec As Object = New Object
            Dim rec1 As FamilyNeedStatus

            Try
                rec1 = RepositoryInterface.New()
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, Me.PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                ' CancelValidation is switched on only for this retry and is reset straight after,
                ' so the Create call below is still validated.
                rec1 = RepositoryInterface.New()
                PrimaryRepository.SecurityValidations.CancelValidation = False
            End Try
            rec = rec1

            rec = BindModel(rec, form)

            ' ID is not one of the bound properties, so a new record takes it from the form. For
            ' example, if rec.ID is 0 and the form's ID is "15", rec.ID becomes 15.
            If rec.ID IsNot Nothing And rec.ID = 0 Then rec.ID = form.Item("ID")

            ' Records whether the save succeeded, so the general catch can tell a failure after
            ' the record was stored from one before it.
            Dim created As Boolean = False
            Try
                rec = FamilyNeedStatusRepository.Create(rec)
                created = True

                ' This needs NeedStatus, FamilyMember and Family on the returned record; if one is
                ' Nothing, the exception goes to the general catch, which shows the created record
                ' instead of the Add view.
                Dim result = New FamilyNeedStatusList_Item With {.ID = rec.ID, .NeedStatusID = rec.NeedStatusID, .NeedStatus = rec.NeedStatus.Name, .FamilyMemberCode = rec.FamilyMember.Code, .PrimaryFirstName = rec.Family.PrimaryFirstName, .PrimaryLastName = rec.Family.PrimaryLastName,
                                                                 .SecondaryFirstName = rec.Family.SecondaryFirstName, .SecondaryLastName = rec.Family.SecondaryLastName, .FamilyMember = rec.FamilyMember.Name, .StatusStartDate = rec.StatusStartDate, .StatusStopDate = rec.StatusStopDate}

                ' Only the inline branch renders a view in this request; ViewData does not survive
                ' the redirect in the other branch.
                ViewData("GenerateEmployment_SchoolCode") = rec.NeedStatus.Code

                If InlineStyleListing = False Then
                    DisplayNotice(CreateSuccessMessage)
                    Return RedirectToAction("Show", New With {.id = rec.ID, .parentId = parentId})
                Else
                    Return View("Show", result)
                End If
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, Me.PrimaryRepository)
                DisplayNotice(ex.Message)
                ViewData("ParentList") = FamilyNeedStatusRepository.ParentsList(parentId)
                Return View("Add", rec)
            Catch ex As Exception
                ProcessSystemError(ex)
                ' The record is already stored, so the created record is shown rather than the Add
                ' form. In the inline case it is looked up by id in the parent's need-status list
                ' and may be Nothing if no entry matches.
                If created Then
                    Dim newId As Integer = rec.ID
                    If InlineStyleListing = False Then
                        Return RedirectToAction("Show", New With {.id = newId, .parentId = parentId})
                    End If
                    Return View("Show", FamilyNeedStatusRepository.NeedStatusList(parentId).Find(Function(i) i.ID = newId))
                End If
                Return View("Add", rec)
            End Try

        End Function

        Public Overrides Function Update(id As Integer, form As FormCollection, Optional parentId As Integer = 0) As ActionResult
            ViewData("parentId") = parentId
            SetClientSideValidations()
            ViewData.CopyTo(TempData)

            Dim rec As Object = New Object

            'get the current record from the database
            Dim rec1 As FamilyNeedStatus

            Try
                ' A failed lookup, for validation or any other reason, ends the action here,
                ' either with a redirect to Show or with the Edit view over a blank record built
                ' with validation suppressed.
                rec1 = RepositoryInterface.Find(id)

            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, Me.PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                rec1 = RepositoryInterface.New
                PrimaryRepository.SecurityValidations.CancelValidation = False

                If InlineStyleListing = False Then
                    Return RedirectToAction("Show", New With {.id = id, .parentId = parentId})
                Else
                    Return View("Edit", rec1)
                End If

            Catch ex As Exception
                ProcessSystemError(ex)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                rec1 = RepositoryInterface.New
                PrimaryRepository.SecurityValidations.CancelValidation = False

                If InlineStyleListing = False Then
                    Return RedirectToAction("Show", New With {.id = id, .parentId = parentId})
                Else
                    Return View("Edit", rec1)
                End If

            End Try
            rec = rec1

            'update model from form values
            rec = BindModel(rec, form)

            Try
                rec = FamilyNeedStatusRepository.Update(rec)

                Dim result = New FamilyNeedStatusList_Item With {.ID = rec.ID, .NeedStatusID = rec.NeedStatusID, .NeedStatus = rec.NeedStatus.Name, .FamilyMemberCode = rec.FamilyMember.Code, .PrimaryFirstName = rec.Family.PrimaryFirstName, .PrimaryLastName = rec.Family.PrimaryLastName,
                                                                 .SecondaryFirstName = rec.Family.SecondaryFirstName, .SecondaryLastName = rec.Family.SecondaryLastName, .FamilyMember = rec.FamilyMember.Name, .StatusStartDate = rec.StatusStartDate, .StatusStopDate = rec.StatusStopDate}
                ViewData("GenerateEmployment_SchoolCode") = rec.NeedStatus.Code

                If InlineStyleListing = False Then
                    DisplayNotice(UpdateSuccessMessage)
                    Return RedirectToAction("Show", New With {.id = rec.ID, .parentId = parentId})
                Else
                    Return View("Show", result)
                End If

            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, Me.PrimaryRepository)
                ' In non-inline mode the failure only leads to a redirect to Show, with the errors
                ' recorded by ProcessValidationErrors and no notice shown.
                If InlineStyleListing = False Then
                    Return RedirectToAction("Show", New With {.id = rec.ID, .parentId = parentId})
                Else
                    DisplayNotice(ex.Message)
                    ViewData("ParentList") = FamilyNeedStatusRepository.ParentsList(parentId)
                    ' Inline mode re-renders Edit with the record as bound, so the user's entries
                    ' are kept.
                    Return View("Edit", rec)
                End If
            Catch ex As Exception
                ProcessSystemError(ex)
                If InlineStyleListing = False Then
                    Return RedirectToAction("Show", New With {.id = rec.ID, .parentId = parentId})
                Else
                    DisplayNotice(ex.Message)
                    ViewData("ParentList") = FamilyNeedStatusRepository.ParentsList(parentId)
                    Return View("Edit", rec)
                End If
            End Try

        End Function

        ''' <summary>
        ''' Delete is accepted only on POST.
        ''' </summary>
        <HttpPost>
        Public Overrides Function Delete(id As Integer, Optional parentId As Integer = 0) As ActionResult
            SetClientSideValidations()
            ViewData("parentId") = parentId

            Dim rec As FamilyNeedStatus
            Try
                rec = RepositoryInterface.Find(id)
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, Me.PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                ' If the lookup is rejected, a blank record is shown, and CancelValidation stays
                ' set for the rest of the request.
                Return View("Show", RepositoryInterface.New)
            End Try

            ' Only validation exceptions are caught around the delete; any other exception
            ' propagates out of the action.
            Try
                FamilyNeedStatusRepository.Delete(rec)
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, Me.PrimaryRepository)
                If InlineStyleListing = False Then
                    DisplayNotice(ex.Message)
                    Return RedirectToAction("ListContent", New With {.parentId = parentId})
                Else
                    ' Re-renders the row that could not be deleted from the parent's list; result
                    ' is Nothing if the id is not in that list.
                    Dim result = FamilyNeedStatusRepository.NeedStatusList(parentId).Find(Function(e) e.ID = rec.ID)
                    DisplayNotice(ex.Message)
                    Return View("Show", result)
                End If
            End Try

            ' Success returns plain text, not a view or a redirect.
            Return Content(DeleteSuccessMessage)

        End Function

        ''' <summary>
        ''' Tells the client whether the family has a primary-parent need status, as JSON of the
        ''' form {result: true|false}.
        ''' </summary>
        Public Function PrimaryParentNeedStatus(familyId As Integer) As JsonResult
            Dim result As FamilyNeedStatus = FamilyNeedStatusRepository.PrimaryParentNeedStatus(familyId)

            ' AllowGet is required because MVC otherwise refuses to return JSON to a GET request.
            Return Json(New With {.result = result IsNot Nothing}, JsonRequestBehavior.AllowGet)
        End Function

    End Class
End Namespace
