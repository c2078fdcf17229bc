' Handles adding, editing and saving a child's emergency contacts in case management, and relies
' on the generic entity-list controller for the shared create, show and delete flow. Before every
' action, OnActionExecuting builds a contact repository scoped to the parent id and registers
' validators, messages and the relationship list. Edit and Update treat a negative id as a family
' contact: it is loaded through FindFamilyContact and saved through the family repository rather
' than the primary repository. The remaining actions return JSON or HTML fragments for checking
' cell-phone contacts, copying contacts to other children and listing a family's children.
Imports System.Web.Mvc
Imports CAREData
Imports CAREWeb.Utilities

Namespace CAREWeb.Areas.CaseManagement.Controllers
Public Class ChildEmergencyContactController
    Inherits EntityListController(Of ChildEmergencyContact)

    Private ChildEmergencyContactRepository As ChildEmergencyContactRepository
    ''' <summary>
    ''' Created on first use in Update and kept for the rest of the request.
    ''' </summary>
    Private familyRepo As FamilyRepository
    ''' <summary>
    ''' Created on first use in CopyCriteria.
    ''' </summary>
    Private childRepo As ChildRepository

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        ' Has to run first, because every later step in this method reads CAREDataRepository.
        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
        ' The route value wins; when it is 0, the query string's parentId is used, so both URL
        ' forms scope the repository to the same parent.
        Dim ParentID As Integer = filterContext.RouteData.Values("parentId")
        If (ParentID = 0) Then
            ParentID = filterContext.HttpContext.Request.QueryString("parentId")
        End If
        ChildEmergencyContactRepository = CAREDataRepository.ChildEmergencyContactRepository(ParentID)
        SetPrimaryRepository(ChildEmergencyContactRepository)
        CustomPropertyObjectName = "ChildEmergencyContactForm"

        AddValidator(ChildEmergencyContactRepository.ContactValidators)

        CreateSuccessMessage = "The child emergency contact record was successfully created."
        DeleteSuccessMessage = "The child emergency contact record was successfully deleted."
        UpdateSuccessMessage = "The child emergency contact record was successfully updated."

        ' Set for every action, so any view this controller renders can fill its relationship
        ' dropdown, sorted by name.
        ViewData("Relationships") = CAREDataRepository.Relationships.OrderBy(Function(n) n.Name)
        ' Called last so the base class sees the primary repository, validators and messages that
        ' were just configured.
        MyBase.OnActionExecuting(filterContext)
    End Sub

    ''' <summary>
    ''' newEntity is the same object as entityRecord after the cast, so both return paths give back
    ''' the same instance, and binding failures surface through ModelState rather than through the
    ''' return value.
    ''' </summary>
    Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
        Dim newEntity As ChildEmergencyContact = CType(entityRecord, ChildEmergencyContact)

        PropertyList.Add("ChildID")
        PropertyList.Add("Name")
        PropertyList.Add("ContactInfoTypeID")
        PropertyList.Add("ContactTypeID")
        PropertyList.Add("PhoneNumber")
        PropertyList.Add("Extension")
        PropertyList.Add("AddSMS")
        PropertyList.Add("HomePhoneNumber")
        PropertyList.Add("CellPhoneNumber")
        PropertyList.Add("HomePhoneAddSMS")
        PropertyList.Add("CellPhoneAddSMS")
        PropertyList.Add("RelationshipID")
        PropertyList.Add("Relationship")
        PropertyList.Add("Address")
        PropertyList.Add("City")
        PropertyList.Add("State")
        PropertyList.Add("ZipCode")

        ' TryUpdateModel copies only the names in PropertyList from the posted form and ignores
        ' any other form fields.
        If TryUpdateModel(newEntity, PropertyList.ToArray(), form.ToValueProvider) Then
            Return newEntity
        End If

        Return entityRecord
    End Function

    Public Overrides Function Add(Optional parentId As Integer = 0) As ActionResult
        ' Looks up the relationship whose Code is "05" for the view to use as its preselected
        ' value; when none exists, DefaultRelationshipID is simply not set.
        Dim defaultRelationship As Relationship = ChildEmergencyContactRepository.Entities.Relationships.FirstOrDefault(Function(e) e.Code = "05")
        If defaultRelationship IsNot Nothing Then
            ViewData("DefaultRelationshipID") = defaultRelationship.ID
        End If

        Return MyBase.Add(parentId)
    End Function

    Public Overrides Function Edit(ByVal id As Integer, Optional parentId As Integer = 0, Optional url As String = "") As ActionResult
        SetClientSideValidations()
        ViewData("parentId") = parentId

        Dim defaultRelationship As Relationship = ChildEmergencyContactRepository.Entities.Relationships.FirstOrDefault(Function(e) e.Code = "05")
        If defaultRelationship IsNot Nothing Then
            ViewData("DefaultRelationshipID") = defaultRelationship.ID
        End If

        Dim entity As ChildEmergencyContact

        Try
            ' A negative id marks a family contact that is not yet a child record, so defaults are
            ' copied from it instead of loading an existing row.
            If id < 0 Then
                ' Find the parent's FamilyContact to get the appropriate field values to copy as defaults for the child
                entity = ChildEmergencyContactRepository.FindFamilyContact(id, parentId)
            Else
                entity = RepositoryInterface.Edit(id)
            End If
        Catch ex As ModelValidation.ModelValidationException
            ' On failure, the view still gets a blank entity; CancelValidation is set first so
            ' that New is not itself blocked by security validations.
            ProcessValidationErrors(ex, PrimaryRepository)
            PrimaryRepository.SecurityValidations.CancelValidation = True
            entity = RepositoryInterface.[New]()
        Catch ex As Exception
            ProcessSystemError(ex)
            PrimaryRepository.SecurityValidations.CancelValidation = True
            entity = RepositoryInterface.[New]()
        End Try

        Return View(entity)
    End Function

	<HttpPost> _
	Public Overrides Function Create(form As FormCollection, Optional parentId As Integer = 0) As ActionResult
		' A posted value equal to the literal "Relationship" becomes Nothing before the base
		' Create binds the form.
		form("Relationship") = If(form("Relationship") = "Relationship", Nothing, form("Relationship"))
		Return MyBase.Create(form, parentId)
	End Function

	<HttpPost> _
	Public Overrides Function Update(id As Integer, form As FormCollection, Optional parentId As Integer = 0) As ActionResult
		ViewData("parentId") = parentId
		SetClientSideValidations()
		' Copies ViewData into TempData so these values survive the redirects further down.
		CopyTo(ViewData, TempData)
		Dim entity As ChildEmergencyContact
		Dim entityRecord As Object = New Object
		Try
			If id < 0 Then
				' Find the parent's FamilyContact to get the appropriate field values to copy as defaults for the child
				entity = ChildEmergencyContactRepository.FindFamilyContact(id, parentId)
			Else
				entity = RepositoryInterface.Find(id)
			End If
		Catch ex As ModelValidation.ModelValidationException
			ProcessValidationErrors(ex, PrimaryRepository)
			PrimaryRepository.SecurityValidations.CancelValidation = True
			entity = RepositoryInterface.[New]()
			' Checks are switched back on once the blank entity exists, so the rest of the request
			' is validated as normal.
			PrimaryRepository.SecurityValidations.CancelValidation = False
			' Non-inline listings redirect to Show; inline listings re-render the Edit form in
			' place.
			If InlineStyleListing = False Then
				Return RedirectToAction("Show", New With {.ID = id, .parentId = parentId})
			Else
				Return View("Edit", entity)
			End If
		Catch ex As Exception
			ProcessSystemError(ex)
			PrimaryRepository.SecurityValidations.CancelValidation = True
			entity = RepositoryInterface.[New]()
			PrimaryRepository.SecurityValidations.CancelValidation = False
			If InlineStyleListing = False Then
				Return RedirectToAction("Show", New With {.ID = id, .parentId = parentId})
			Else
				Return View("Edit", entity)
			End If
		End Try

		form("Relationship") = If(form("Relationship") = "Relationship", Nothing, form("Relationship"))
		If id > 0 Then
			entityRecord = entity
			' Positive ids go through the full property whitelist in BindModel.
			entityRecord = BindModel(entityRecord, form)
		Else
			' On this path only the phone numbers, extension and SMS flags come from the form, and
			' the other fields keep the values FindFamilyContact supplied; each value passes
			' through DefaultIfEmpty with Nothing as the default, and checkboxes go through
			' GetCheckboxValue first.
			entity.HomePhoneNumber = Utilities.DefaultIfEmpty(form("HomePhoneNumber"), Nothing)
			entity.CellPhoneNumber = Utilities.DefaultIfEmpty(form("CellPhoneNumber"), Nothing)
			entity.CellPhoneAddSMS = Utilities.DefaultIfEmpty(GetCheckboxValue(form("CellPhoneAddSMS")), Nothing)
			entity.PhoneNumber = Utilities.DefaultIfEmpty(form("PhoneNumber"), Nothing)
			entity.Extension = Utilities.DefaultIfEmpty(form("Extension"), Nothing)
			entity.AddSMS = Utilities.DefaultIfEmpty(GetCheckboxValue(form("AddSMS")), Nothing)
		End If
		Try
			If id < 0 Then
				If Me.familyRepo Is Nothing Then
					Me.familyRepo = CAREDataRepository.FamilyRepository
				End If
				' Family contacts are saved through the family repository, keyed by parentId.
				entityRecord = familyRepo.UpdateFamilyEmergencyContacts(entity, parentId)
			Else
				entityRecord = RepositoryInterface.Update(entityRecord)
			End If
			If id < 0 Then
				' The Show view receives the entity that was edited, not the value returned by
				' UpdateFamilyEmergencyContacts.
				Return View("Show", entity)
			Else
				Return View("Show", entityRecord)
			End If
		Catch ex As ModelValidation.ModelValidationException
			' A failed save redirects to Show with the same id and parentId, so the errors are
			' shown next to the stored record.
			ProcessValidationErrors(ex, PrimaryRepository)
			Return RedirectToAction("Show", New With {.ID = id, .parentId = parentId})
		Catch ex As Exception
			ProcessSystemError(ex)
			Return RedirectToAction("Show", New With {.ID = id, .parentId = parentId})
		End Try
	End Function

    Function CellPhoneContacts(FamilyID As Integer) As JsonResult
        Dim contact = ChildEmergencyContactRepository.ExistingCellPhoneContact(FamilyID)

        ' Returns {result: true} when the family already has a cell-phone contact; GET is allowed
        ' so the check can be called from script.
        Return Json(New With {Key .result = (contact IsNot Nothing)}, JsonRequestBehavior.AllowGet)
    End Function

    Function CopyToOtherChildren(ChildID As Integer, IDs As String) As JsonResult
        ' The IDs string is handed to CopyToAllChildren unparsed, and its result is returned as
        ' JSON.
        Dim result = ChildEmergencyContactRepository.CopyToAllChildren(ChildID, IDs)

        Return Json(New With {Key .result = result}, JsonRequestBehavior.AllowGet)
    End Function

    Function CopyCriteria(ChildId As Integer) As ActionResult
        If childRepo Is Nothing Then
            childRepo = CAREDataRepository.ChildRepository
        End If
        Dim childRecord As Child = childRepo.Find(ChildId)

        ' Offers every other child in the same family as a copy target, which excludes the child
        ' being copied from.
        ViewData("ChildrenList") = Me.CAREDataRepository.Entities.Children.Where(Function(e) e.FamilyID = childRecord.FamilyID And e.ID <> ChildId).ToList()
        Return View(childRecord)
    End Function

    Public Function GetChildren(FamilyID As Integer) As ContentResult
        Dim myHtml As String = ""
        Dim children As List(Of Child) = Me.CAREDataRepository.Entities.Children.Where(Function(e) e.FamilyID = FamilyID).ToList
        For Each familyChild In children
            ' Builds one option element per child, with the name HTML-encoded; for example, child
            ' 12 named Ann gives <option value="12">Ann</option>. A family with no children
            ' returns empty content.
            myHtml = myHtml & "<option value=" & Chr(34) & familyChild.ID.ToString & Chr(34) & ">" & System.Web.HttpUtility.HtmlEncode(familyChild.Name) & "</option>"
        Next
        Return Content(myHtml, "text/html")
    End Function

End Class

End Namespace
