' Serves the setup list for family NOA ST1-10A participant other documents, each with a code and a
' name in English and in Spanish. Before every action, OnActionExecuting ties the controller to a
' repository built for the signed-in user and registers that repository's validator. It also sets
' the ViewData the list view reads. BindModel then writes the permitted form fields onto a record
' for the base controller.
Imports CAREData
Imports System.Web.Mvc
Imports System.Data.SqlClient
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Setup.Controllers

Public Class FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocumentController
    Inherits EntityListController(Of FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument)

    ''' <summary>
    ''' Reassigned on every action by OnActionExecuting, so it only holds a usable repository after
    ''' that hook has run.
    ''' </summary>
    Private FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocumentRepository As FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocumentRepository

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
        FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocumentRepository = New FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocumentRepository(CAREDataRepository.Entities, User.Identity.Name)
        SetPrimaryRepository(FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocumentRepository)
        CustomPropertyObjectName = "SetupParticipantOtherDocuments_ST110AForm"
        AddValidator(FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocumentRepository.FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocumentValidator)
        ViewData("SetupItem") = "FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument"
        ViewData("SetupItemDisplay") = "Family NOA ST1-10A - Participant Other Document"
        ViewData("ActionButton_Width") = "7%"
        ViewData("Code_Width") = "7%"
        ' The English and Spanish name columns get equal widths. With the 7 percent button and
        ' code columns they fill 94 percent of the row.
        ViewData("Name_Width") = "40%"
        ViewData("NameSpanish_Width") = "40%"
        CreateSuccessMessage = "The entry was successfully created."
        DeleteSuccessMessage = "The entry was successfully deleted."
        UpdateSuccessMessage = "The entry was successfully updated."
        ViewData("UserAgent") = Request.Headers("User-Agent")
        MyBase.OnActionExecuting(filterContext)
    End Sub

    Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object

        Dim NOAdpss_ST110AParticipantOtherDocument As FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument = CType(entityRecord, FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument)

        PropertyList.Add("Name")
        PropertyList.Add("NameSpanish")
        PropertyList.Add("Code")


        ' Name, NameSpanish and Code are the only properties bound. A failed bind still hands back
        ' the same record, because both branches return one object.
        If TryUpdateModel(NOAdpss_ST110AParticipantOtherDocument, PropertyList.ToArray(), form.ToValueProvider()) Then
            Return NOAdpss_ST110AParticipantOtherDocument
        End If
        Return entityRecord

    End Function

    ' GET: /Setup/FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument/

    Overloads Function Index() As ActionResult
        Return View()
    End Function


End Class

End Namespace
