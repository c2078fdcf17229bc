' Creates, updates, lists and pages case notes that belong to a parent family, and serves a few
' JSON helpers for the note screens. OnActionExecuting runs before every action. It builds the
' data repository, the note repository scoped to the parent id, the validators, the success
' messages and the sub-form security rights that the views read from ViewData, so every action
' depends on it. Create and Update bind a fixed set of form fields, save through the note
' repository and can send a message. They then either redirect to Show or render a view, depending
' on InlineStyleListing. The list actions load every matching note and wrap it in a paginated list
' of pageSize rows.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.CaseManagement.Controllers

  ''' <summary>
  ''' Turns off ASP.NET request validation for every action here, so posted fields that contain
  ''' markup characters, such as the note text, reach BindModel instead of being rejected by the
  ''' framework.
  ''' </summary>
  <ValidateInput(False)>
  Public Class FamilyCaseNoteController
    Inherits EntityListController(Of FamilyCaseNote)


    ''' <summary>
    ''' Set again on each request in OnActionExecuting, scoped to that request's parent id.
    ''' </summary>
    Dim FamilyCaseNoteRepository As FamilyCaseNoteRepository
    ''' <summary>
    ''' Only the list actions use this field, and they create it lazily with an argument of 0.
    ''' </summary>
    Dim FamilySpecialistRepository As FamilySpecialistRepository
    ''' <summary>
    ''' Rows per page passed to PaginatedList by both list actions.
    ''' </summary>
    Const pageSize As Integer = 20

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
      CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
      ' A missing route value converts to 0, and comparing an Integer to Nothing in VB tests for
      ' 0, so the query string is the fallback; if that is missing too, parentId stays 0.
      Dim parentId As Integer = filterContext.RouteData.Values("parentId")
      If parentId = Nothing Then parentId = filterContext.HttpContext.Request.QueryString("parentId")

      ' Built before the base handler runs, so any action, including inherited ones, works against
      ' notes of this parent.
      FamilyCaseNoteRepository = CAREDataRepository.FamilyCaseNoteRepository(parentId)

      SetPrimaryRepository(FamilyCaseNoteRepository)
      AddValidator(FamilyCaseNoteRepository.FamilyCaseNoteValidations)

      CreateSuccessMessage = "The case note record was successfully created."
      DeleteSuccessMessage = "The case note record was successfully deleted."
      UpdateSuccessMessage = "The case note record was successfully updated."

      Dim subTypeCodes As New List(Of String)
      subTypeCodes.Add("FamilyNotesForm_SMS")
      subTypeCodes.Add("ProviderLogForm")

      ' Views read the rights for these two sub-form codes from ViewData to decide what to show.
      ViewData("SubFormSecurity") = CAREDataRepository.SecurityRepository.FindAllObjectRights(subTypeCodes)

      ' Called last so that the repository, validators and messages above already exist when the
      ' base logic runs.
      MyBase.OnActionExecuting(filterContext)
    End Sub


    ''' <summary>
    ''' Only the listed properties are copied from the form, so other posted fields cannot change
    ''' the note; both branches return the same instance, and a failed bind leaves its errors in
    ''' ModelState rather than throwing.
    ''' </summary>
    Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
      Dim caseNote As FamilyCaseNote = entityRecord

      PropertyList.Add("FamilyID")
      PropertyList.Add("FamilyCaseNoteID")
      PropertyList.Add("NotesDate")
      PropertyList.Add("Notes")
      PropertyList.Add("Viewed")
      PropertyList.Add("FamilyNoteTypeID")
      PropertyList.Add("FamilyCommunicationID")


      If TryUpdateModel(caseNote, PropertyList.ToArray(), form.ToValueProvider) Then
        Return caseNote
      End If

      Return entityRecord
    End Function

    Public Overrides Function Create(form As System.Web.Mvc.FormCollection, Optional parentId As Integer = 0) As System.Web.Mvc.ActionResult

      ViewData("parentId") = parentId
      SetClientSideValidations()

      Dim entityRecordToView As Object = New Object()
      Dim newEntityRecord As FamilyCaseNote

      ' If security validation refuses a new record, the errors are recorded and validation is
      ' switched off just long enough to get a blank record. It is switched back on so that later
      ' calls are checked again.
      Try
        newEntityRecord = RepositoryInterface.[New]()
      Catch ex As ModelValidationException
        ProcessValidationErrors(ex, PrimaryRepository)
        PrimaryRepository.SecurityValidations.CancelValidation = True
        newEntityRecord = RepositoryInterface.[New]()
        PrimaryRepository.SecurityValidations.CancelValidation = False
      End Try

      entityRecordToView = newEntityRecord
      entityRecordToView = BindModel(entityRecordToView, form)

      ' The record is late-bound as Object; when binding left the ID at 0, the posted ID field is
      ' copied in before the save.
      If entityRecordToView.ID IsNot Nothing And entityRecordToView.ID = 0 Then
        entityRecordToView.ID = form("ID")
      End If

      Try
        entityRecordToView = FamilyCaseNoteRepository.Create(entityRecordToView)

        ' The message is sent only after a successful save, when the note has its ID; LastSentDate
        ' is set on the returned record so the inline Show view can display it.
        If Utilities.GetCheckboxValue(form("SendMessage")) Then
          FamilyCaseNoteRepository.SendMessage(entityRecordToView.ID)
          entityRecordToView.LastSentDate = Today

        End If

        ' Full-page mode redirects to Show with a notice; inline mode renders Show in place with
        ' the saved record.
        If Me.InlineStyleListing = False Then
          DisplayNotice(CreateSuccessMessage)
          Return RedirectToAction("Show", New With {.id = entityRecordToView.ID, .parentId = parentId})
        Else
          Return View("Show", entityRecordToView)
        End If
      Catch ex As ModelValidationException
        ProcessValidationErrors(ex, PrimaryRepository)
        Return View("Add", entityRecordToView)
      Catch ex As Exception
        ProcessSystemError(ex)
        Return View("Add", entityRecordToView)
      End Try


    End Function

    Public Overrides Function Update(id As Integer, form As System.Web.Mvc.FormCollection, Optional parentId As Integer = 0) As System.Web.Mvc.ActionResult
      ViewData("parentId") = parentId
      SetClientSideValidations()
      CopyTo(ViewData, TempData)

      Dim entityRecordToView As Object = New Object()
      Dim caseNote As FamilyCaseNote

      ' A failed load, whether from validation or another error, still builds a blank record with
      ' validation suspended. It then either redirects to Show or renders Edit with that blank
      ' record, and never reaches the save.
      Try
        caseNote = RepositoryInterface.Find(id)
      Catch ex As ModelValidationException
        ProcessValidationErrors(ex, PrimaryRepository)
        PrimaryRepository.SecurityValidations.CancelValidation = True

        caseNote = RepositoryInterface.[New]()
        PrimaryRepository.SecurityValidations.CancelValidation = False

        If Me.InlineStyleListing = False Then
          Return RedirectToAction("Show", New With {.id = id, .parentId = parentId})
        Else
          Return View("Edit", caseNote)
        End If

      Catch ex As Exception
        ProcessSystemError(ex)
        PrimaryRepository.SecurityValidations.CancelValidation = True
        caseNote = RepositoryInterface.[New]()
        PrimaryRepository.SecurityValidations.CancelValidation = False
        If Me.InlineStyleListing = False Then
          Return RedirectToAction("Show", New With {.id = id, .parentId = parentId})
        Else
          Return View("Edit", caseNote)
        End If
      End Try

      entityRecordToView = caseNote

      ' Form values are applied on top of the stored note, so fields outside BindModel's list keep
      ' their saved values.
      entityRecordToView = BindModel(entityRecordToView, form)

      Try
        entityRecordToView = FamilyCaseNoteRepository.Update(entityRecordToView)

        If Utilities.GetCheckboxValue(form("SendMessage")) Then
          FamilyCaseNoteRepository.SendMessage(entityRecordToView.ID)
          entityRecordToView.LastSentDate = Today

        End If

        If Me.InlineStyleListing = False Then
          DisplayNotice(UpdateSuccessMessage)
          Return RedirectToAction("Show", New With {.id = entityRecordToView.ID, .parentId = parentId})
        Else
          Return View("Show", entityRecordToView)
        End If
      Catch ex As ModelValidationException
        ProcessValidationErrors(ex, PrimaryRepository)
        If Me.InlineStyleListing = False Then
          Return RedirectToAction("Show", New With {.id = entityRecordToView.ID, .parentId = parentId})
        Else
          Return View("Edit", entityRecordToView)
        End If
      Catch ex As Exception
        ProcessSystemError(ex)
        If Me.InlineStyleListing = False Then
          Return RedirectToAction("Show", New With {.id = entityRecordToView.ID, .parentId = parentId})
        Else
          Return View("Edit", entityRecordToView)
        End If
      End Try
    End Function

    <HttpPost>
    Public Function UpdateMessageViewStatus(id As Integer, viewed As Boolean) As System.Web.Mvc.JsonResult
      Dim caseNote As FamilyCaseNote = FamilyCaseNoteRepository.Find(id)
      caseNote.Viewed = viewed
      FamilyCaseNoteRepository.Update(caseNote)
      Return Json(New With {.viewed = viewed}, JsonRequestBehavior.AllowGet)
    End Function

    ''' <summary>
    ''' Renders only the List shell with parentId and query in ViewData; the List view is left to
    ''' load the rows.
    ''' </summary>
    Public Function ListBySearchQuery(Optional parentId As Integer = 0, Optional query As String() = Nothing) As System.Web.Mvc.ActionResult
      ViewData("parentId") = parentId
      ViewData("query") = query
      Return View("List")
    End Function

    ''' <summary>
    ''' The query arrives as one comma-separated string. ViewData gets it split, so "a,b" becomes
    ''' {"a","b"}, while the raw string goes to the repository and into the paging route values.
    ''' </summary>
    Public Function ListContentBySearchQuery(Optional parentId As Integer = 0, Optional query As String = Nothing) As System.Web.Mvc.ActionResult
      ViewData("parentId") = parentId
      ViewData("query") = If(query Is Nothing, Nothing, query.Split(","c))

      ' The controller does not create this repository in OnActionExecuting, so the first list
      ' call on the instance creates it with 0 and the check tells the view whether the user is
      ' the family's primary specialist.
      If Me.FamilySpecialistRepository Is Nothing Then
        Me.FamilySpecialistRepository = Me.CAREDataRepository.FamilySpecialistRepository(0)
      End If
      ViewData("IsPrimarySpecialistUser") = FamilySpecialistRepository.IsPrimarySpecialistUser(parentId)

      Try
        Dim TotalItemCount As Integer? = 0

        Dim familyCaseNotes As List(Of FamilyCaseNote) = FamilyCaseNoteRepository.ListByQuery(parentId, query)
        If familyCaseNotes IsNot Nothing Then
          TotalItemCount = familyCaseNotes.Count
        End If

        ' Always builds page 1. Page links point at ListContentPage and carry parentID and query,
        ' so later pages run the same search again.
        Dim familyCaseNotePage = New Helpers.PaginatedList(Of FamilyCaseNote)(familyCaseNotes.AsQueryable(), "CaseNoteSummary", 1, pageSize, 9, "FamilyCaseNote", "ListContentPage", New With {.Page = -1, .parentID = parentId, .query = query}, True, TotalItemCount.Value)
        Return View("ListContent", familyCaseNotePage)

      Catch ex As ModelValidationException
        ' The error paths give the ListContent view a plain empty List rather than a
        ' PaginatedList.
        ProcessValidationErrors(ex, PrimaryRepository)
        Dim familyCaseNotes As New List(Of FamilyCaseNote)
        Return View("ListContent", familyCaseNotes)
      Catch ex As Exception
        ProcessSystemError(ex)
        Dim familyCaseNotes As New List(Of FamilyCaseNote)
        Return View("ListContent", familyCaseNotes)
      End Try

    End Function

    ''' <summary>
    ''' Same search and paging as ListContentBySearchQuery, but for the requested page number; it
    ''' does not set parentId in ViewData.
    ''' </summary>
    Public Function ListContentPage(Page As Integer?, parentId As Integer, Optional query As String = Nothing) As System.Web.Mvc.ActionResult
      ViewData("query") = query

      If Me.FamilySpecialistRepository Is Nothing Then
        Me.FamilySpecialistRepository = Me.CAREDataRepository.FamilySpecialistRepository(0)
      End If
      ViewData("IsPrimarySpecialistUser") = FamilySpecialistRepository.IsPrimarySpecialistUser(parentId)

      Dim TotalItemCount As Integer? = 0

      Dim familyCaseNotes As List(Of FamilyCaseNote) = FamilyCaseNoteRepository.ListByQuery(parentId, query)
      If familyCaseNotes IsNot Nothing Then
        TotalItemCount = familyCaseNotes.Count
      End If

      Dim familyCaseNotePage = New Helpers.PaginatedList(Of FamilyCaseNote)(familyCaseNotes.AsQueryable(), "CaseNoteSummary", Page.Value, pageSize, 9, "FamilyCaseNote", "ListContentPage", New With {.Page = -1, .parentID = parentId, .query = query}, True, TotalItemCount.Value)

      Return View("ListContent", familyCaseNotePage)
    End Function

    <System.Web.Mvc.HttpGet()>
    Public Function RequeryFamilyCommunication(familyID As Integer) As System.Web.Mvc.JsonResult
      ' Keys are contact IDs and values read "ParentName(TypeName)". Dictionary.Add throws if the
      ' same ID appears twice in the returned contacts.
      Dim contacts As New Dictionary(Of String, String)
      Dim familyContacts As List(Of FamilyContact) = CAREDataRepository.FamilyContactRepository(0).GetMessageContacts(familyID)
      For Each contact As FamilyContact In familyContacts
        contacts.Add(contact.ID, contact.ParentName & "(" & contact.ContactType.Name & ")")
      Next

      Return Json(New With {.messageContacts = contacts}, JsonRequestBehavior.AllowGet)

    End Function

    Public Function CopyToProviderLogNotes(ID As Integer, ProviderID As Integer, LogDate As Date, LogNotes As String) As System.Web.Mvc.JsonResult
      ' The repository does the copy; its returned id is passed to the caller unchanged as
      ' "result".
      Dim updateId As Integer = FamilyCaseNoteRepository.CopyToProviderLogNotes(ID, ProviderID, LogDate, LogNotes)
      Return Json(New With {.result = updateId}, JsonRequestBehavior.AllowGet)

    End Function

    Public Function CopyCriteria(Id As Integer) As System.Web.Mvc.ActionResult
      ' Renders the view named after this action with the stored note.
      Dim record As FamilyCaseNote = FamilyCaseNoteRepository.Find(Id)
      Return View(record)
    End Function

  End Class

End Namespace
