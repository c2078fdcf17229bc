' Serves a setup screen for participant other document entries with English and Spanish names.
' Each action first builds a user-scoped data repository and the document repository on its
' Entities, registers it as primary with its validator, and sets ViewData labels and widths. Then
' the base controller runs. Binding is limited to Name, Code and NameSpanish, and deletion is
' handled by the base controller.
Imports System.Web.Mvc
Imports CAREData


Namespace CAREWeb.Areas.Setup.Controllers
    Public Class ParticipantOtherDocumentsST110AController
        Inherits EntityListController(Of FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument)

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)
            Me.CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            ' Needs the Entities of the repository created on the line above.
            Me.FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocumentRepository = New CAREData.FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocumentRepository(CAREDataRepository.Entities, User.Identity.Name)
            Me.SetPrimaryRepository(FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocumentRepository)
            Me.CustomPropertyObjectName = "SetupParticipantOtherDocumentsForm"
            Me.AddValidator(FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocumentRepository.FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocumentValidator)
            Me.ViewData("SetupItem") = "ParticipantOtherDocumentsST110A"
            Me.ViewData("SetupItemDisplay") = "Participant Other Documents ST110A"
            Me.ViewData("ActionButton_Width") = "7%"
            Me.ViewData("Name_Width") = "30%"
            Me.ViewData("Code_Width") = "7%"
            ' Widths add up to 7+30+7+30 = 74%.
            Me.ViewData("NameSpanish_Width") = "30%"
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."
            ViewData("UserAgent") = Request.Headers("User-Agent")

            MyBase.OnActionExecuting(filterContext)

        End Sub

        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As System.Web.Mvc.FormCollection) As Object

            Dim originalEntity = CType(entityRecord, FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument)
            PropertyList.Add("Name")
            PropertyList.Add("Code")
            ' These three names form the whitelist. Other posted fields are ignored.
            PropertyList.Add("NameSpanish")

            ' Both branches return the same entity, and binding errors are kept in ModelState.
            If TryUpdateModel(originalEntity, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return originalEntity
            Else
                Return entityRecord
            End If

        End Function

        Function Index() As ActionResult
            Return View()
        End Function


        ''' <summary>
        ''' Concrete repository, also registered as primary, so its validator can be read with its
        ''' own type.
        ''' </summary>
        Private FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocumentRepository As CAREData.FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocumentRepository

    End Class

End Namespace
